' Option Strict Off permits late binding and implicit narrowing in this file. The nested table is
' a strongly typed DataTable of nineteen client-product columns inside the DsProGenFo DataSet. The
' public constructor builds the columns and their limits in InitClass. The deserialization
' constructor and Clone instead re-read the existing columns by name through InitVars, so the
' column fields always point at columns the table really holds. Rows come from NewRow through
' NewRowFromBuilder as the typed row class, which lets the Add, Item and event members cast them
' safely. The OnRow overrides pass base row events on as typed events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenFo
    Inherits DataSet
    
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SELDALIX_MstClntPrd2DataTable
        Inherits TypedTableBase(Of SELDALIX_MstClntPrd2Row)
        
        ''' <summary>
        ''' Each column field is assigned by InitClass when the table is built, or by InitVars after
        ''' deserialization or Clone. The typed Column properties return these fields, so a field
        ''' stays Nothing until one of those methods has run.
        ''' </summary>
        Private columncode As DataColumn
        
        Private columnacct_no As DataColumn
        
        Private columnprod_code As DataColumn
        
        Private columnclient_code As DataColumn
        
        Private columnbranch As DataColumn
        
        Private columnBFECode As DataColumn
        
        Private columnBFESubCode As DataColumn
        
        Private columndate_open As DataColumn
        
        Private columnwrap_code As DataColumn
        
        Private columne_bank As DataColumn
        
        Private columne_bank_acc As DataColumn
        
        Private columnOP_ip As DataColumn
        
        Private columnclient_name As DataColumn
        
        Private columncurrency As DataColumn
        
        Private columnauto_deduct As DataColumn
        
        Private columndate_close As DataColumn
        
        Private columnisBond As DataColumn
        
        Private columnisStructured As DataColumn
        
        Private columncustody_no As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The base constructor gives an empty table with no columns. TableName is set before
            ' the columns exist.
            MyBase.New
            Me.TableName = "SELDALIX_MstClntPrd2"
            ' BeginInit and EndInit put the column setup in InitClass inside the table's
            ' initialization bracket, so the table finishes its setup only after all nineteen
            ' columns and their limits are in place.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison against
            ' the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, so InitClass
            ' must not run again. InitVars then binds the typed fields to those restored columns;
            ' without it, every Column property would return Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns a field that InitClass or InitVars set. Using these avoids
        ''' string lookups and stays correct if a column is renamed in the schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codeColumn() As DataColumn
            Get
                Return Me.columncode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property acct_noColumn() As DataColumn
            Get
                Return Me.columnacct_no
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property prod_codeColumn() As DataColumn
            Get
                Return Me.columnprod_code
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property client_codeColumn() As DataColumn
            Get
                Return Me.columnclient_code
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property branchColumn() As DataColumn
            Get
                Return Me.columnbranch
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFECodeColumn() As DataColumn
            Get
                Return Me.columnBFECode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFESubCodeColumn() As DataColumn
            Get
                Return Me.columnBFESubCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property date_openColumn() As DataColumn
            Get
                Return Me.columndate_open
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property wrap_codeColumn() As DataColumn
            Get
                Return Me.columnwrap_code
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property e_bankColumn() As DataColumn
            Get
                Return Me.columne_bank
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property e_bank_accColumn() As DataColumn
            Get
                Return Me.columne_bank_acc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OP_ipColumn() As DataColumn
            Get
                Return Me.columnOP_ip
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property client_nameColumn() As DataColumn
            Get
                Return Me.columnclient_name
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property currencyColumn() As DataColumn
            Get
                Return Me.columncurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property auto_deductColumn() As DataColumn
            Get
                Return Me.columnauto_deduct
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property date_closeColumn() As DataColumn
            Get
                Return Me.columndate_close
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property isBondColumn() As DataColumn
            Get
                Return Me.columnisBond
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property isStructuredColumn() As DataColumn
            Get
                Return Me.columnisStructured
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property custody_noColumn() As DataColumn
            Get
                Return Me.columncustody_no
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Mirrors Rows.Count. This includes rows that are marked Deleted but not yet
                ' accepted, so it can exceed the number of live rows. Browsable(false) keeps it
                ' out of designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstClntPrd2Row
            Get
                ' The cast holds because NewRowFromBuilder makes every row of this table the typed
                ' class. An index outside 0 to Count - 1 throws from the Rows collection.
                Return CType(Me.Rows(index),SELDALIX_MstClntPrd2Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only by the OnRow overrides below, after the base
        ''' DataTable has handled the same change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_MstClntPrd2RowChanging As SELDALIX_MstClntPrd2RowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_MstClntPrd2RowChanged As SELDALIX_MstClntPrd2RowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_MstClntPrd2RowDeleting As SELDALIX_MstClntPrd2RowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_MstClntPrd2RowDeleted As SELDALIX_MstClntPrd2RowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_MstClntPrd2Row(ByVal row As SELDALIX_MstClntPrd2Row)
            ' The row must be one created by this table and not yet added. A row from another
            ' table, a row added twice, or a row whose code is DBNull is rejected by Rows.Add with
            ' an exception.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSELDALIX_MstClntPrd2Row( _
                    ByVal code As String,  _
                    ByVal acct_no As String,  _
                    ByVal prod_code As String,  _
                    ByVal client_code As String,  _
                    ByVal branch As String,  _
                    ByVal BFECode As String,  _
                    ByVal BFESubCode As String,  _
                    ByVal date_open As String,  _
                    ByVal wrap_code As String,  _
                    ByVal e_bank As String,  _
                    ByVal e_bank_acc As String,  _
                    ByVal OP_ip As String,  _
                    ByVal client_name As String,  _
                    ByVal currency As String,  _
                    ByVal auto_deduct As Integer,  _
                    ByVal date_close As String,  _
                    ByVal isBond As Integer,  _
                    ByVal isStructured As Integer,  _
                    ByVal custody_no As String) As SELDALIX_MstClntPrd2Row
            ' The row starts detached. All values are assigned before Rows.Add, which is when the
            ' ReadOnly columns can still receive values.
            Dim rowSELDALIX_MstClntPrd2Row As SELDALIX_MstClntPrd2Row = CType(Me.NewRow,SELDALIX_MstClntPrd2Row)
            ' Values are positional and must follow the column order built in InitClass. For
            ' example, auto_deduct is the fifteenth value (index 14) and lands in the fifteenth
            ' column added, which is Integer-typed. Swapping two arguments would store them in the
            ' wrong columns, or fail where the types differ.
            Dim columnValuesArray() As Object = New Object() {code, acct_no, prod_code, client_code, branch, BFECode, BFESubCode, date_open, wrap_code, e_bank, e_bank_acc, OP_ip, client_name, currency, auto_deduct, date_close, isBond, isStructured, custody_no}
            ' Each string is checked against its column's MaxLength when assigned. For example, a
            ' currency of four characters exceeds its limit of 3 and throws here, before the row
            ' reaches the table.
            rowSELDALIX_MstClntPrd2Row.ItemArray = columnValuesArray
            ' A code of Nothing leaves that column without a value. The row is then refused here,
            ' because code does not allow DBNull.
            Me.Rows.Add(rowSELDALIX_MstClntPrd2Row)
            Return rowSELDALIX_MstClntPrd2Row
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' Clone copies the schema only, never the rows. The cast is valid because
            ' CreateInstance returns this typed class. InitVars then re-reads the columns by name
            ' from the copy, so the copy's fields refer to its own Columns collection and not to
            ' this table's columns.
            Dim cln As SELDALIX_MstClntPrd2DataTable = CType(MyBase.Clone,SELDALIX_MstClntPrd2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base DataTable calls this whenever it needs a new empty table of the same kind,
            ' for example in Clone. Returning the typed class keeps the cast in Clone valid.
            Return New SELDALIX_MstClntPrd2DataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by column name, so these strings must match the names given in InitClass.
            ' The string indexer returns Nothing for a missing name instead of throwing, so a
            ' mismatch shows up later as a Nothing column field.
            Me.columncode = MyBase.Columns("code")
            Me.columnacct_no = MyBase.Columns("acct_no")
            Me.columnprod_code = MyBase.Columns("prod_code")
            Me.columnclient_code = MyBase.Columns("client_code")
            Me.columnbranch = MyBase.Columns("branch")
            Me.columnBFECode = MyBase.Columns("BFECode")
            Me.columnBFESubCode = MyBase.Columns("BFESubCode")
            Me.columndate_open = MyBase.Columns("date_open")
            Me.columnwrap_code = MyBase.Columns("wrap_code")
            Me.columne_bank = MyBase.Columns("e_bank")
            Me.columne_bank_acc = MyBase.Columns("e_bank_acc")
            Me.columnOP_ip = MyBase.Columns("OP_ip")
            Me.columnclient_name = MyBase.Columns("client_name")
            Me.columncurrency = MyBase.Columns("currency")
            Me.columnauto_deduct = MyBase.Columns("auto_deduct")
            Me.columndate_close = MyBase.Columns("date_close")
            Me.columnisBond = MyBase.Columns("isBond")
            Me.columnisStructured = MyBase.Columns("isStructured")
            Me.columncustody_no = MyBase.Columns("custody_no")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' This insertion order defines each column's ordinal, which the positional ItemArray
            ' in AddSELDALIX_MstClntPrd2Row relies on.
            Me.columncode = New DataColumn("code", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncode)
            Me.columnacct_no = New DataColumn("acct_no", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacct_no)
            Me.columnprod_code = New DataColumn("prod_code", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprod_code)
            Me.columnclient_code = New DataColumn("client_code", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_code)
            Me.columnbranch = New DataColumn("branch", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranch)
            Me.columnBFECode = New DataColumn("BFECode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFECode)
            Me.columnBFESubCode = New DataColumn("BFESubCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFESubCode)
            Me.columndate_open = New DataColumn("date_open", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_open)
            Me.columnwrap_code = New DataColumn("wrap_code", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwrap_code)
            Me.columne_bank = New DataColumn("e_bank", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_bank)
            Me.columne_bank_acc = New DataColumn("e_bank_acc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_bank_acc)
            Me.columnOP_ip = New DataColumn("OP_ip", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_ip)
            Me.columnclient_name = New DataColumn("client_name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_name)
            Me.columncurrency = New DataColumn("currency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency)
            Me.columnauto_deduct = New DataColumn("auto_deduct", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauto_deduct)
            Me.columndate_close = New DataColumn("date_close", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_close)
            Me.columnisBond = New DataColumn("isBond", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisBond)
            Me.columnisStructured = New DataColumn("isStructured", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisStructured)
            Me.columncustody_no = New DataColumn("custody_no", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustody_no)
            ' Code is the only column that rejects DBNull. A row without a code can be created and
            ' filled, but Rows.Add refuses it.
            Me.columncode.AllowDBNull = false
            ' MaxLength applies only to the String columns; auto_deduct, isBond and isStructured
            ' are Integer and carry no length limit. A string one character over its column's
            ' limit throws when assigned.
            Me.columncode.MaxLength = 15
            ' Seventeen of the nineteen columns are ReadOnly. Once a row is in the table, only
            ' code and client_code can still be changed; writing any other column then throws.
            Me.columnacct_no.ReadOnly = true
            Me.columnacct_no.MaxLength = 15
            Me.columnprod_code.ReadOnly = true
            Me.columnprod_code.MaxLength = 15
            Me.columnclient_code.MaxLength = 15
            Me.columnbranch.ReadOnly = true
            Me.columnbranch.MaxLength = 50
            Me.columnBFECode.ReadOnly = true
            Me.columnBFECode.MaxLength = 50
            Me.columnBFESubCode.ReadOnly = true
            ' BFESubCode and custody_no each allow a single character. The same limit applies to
            ' every path that writes them, including ItemArray in the Add overload.
            Me.columnBFESubCode.MaxLength = 1
            Me.columndate_open.ReadOnly = true
            Me.columndate_open.MaxLength = 8
            Me.columnwrap_code.ReadOnly = true
            Me.columnwrap_code.MaxLength = 10
            Me.columne_bank.ReadOnly = true
            Me.columne_bank.MaxLength = 30
            Me.columne_bank_acc.ReadOnly = true
            Me.columne_bank_acc.MaxLength = 20
            Me.columnOP_ip.ReadOnly = true
            Me.columnOP_ip.MaxLength = 155
            Me.columnclient_name.ReadOnly = true
            Me.columnclient_name.MaxLength = 350
            Me.columncurrency.ReadOnly = true
            Me.columncurrency.MaxLength = 3
            Me.columnauto_deduct.ReadOnly = true
            Me.columndate_close.ReadOnly = true
            Me.columndate_close.MaxLength = 10
            Me.columnisBond.ReadOnly = true
            Me.columnisStructured.ReadOnly = true
            Me.columncustody_no.ReadOnly = true
            Me.columncustody_no.MaxLength = 1
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSELDALIX_MstClntPrd2Row() As SELDALIX_MstClntPrd2Row
            ' The new row is detached and not yet in Rows. It must be filled and then passed to
            ' AddSELDALIX_MstClntPrd2Row, and ReadOnly columns must be set before that call.
            Return CType(Me.NewRow,SELDALIX_MstClntPrd2Row)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow reaches this method, which makes every row created by this table an instance
            ' of the typed row class. The casts in Item, the Add overload and the event overrides
            ' depend on that.
            Return New SELDALIX_MstClntPrd2Row(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class its rows use, matching the type that
            ' NewRowFromBuilder creates.
            Return GetType(SELDALIX_MstClntPrd2Row)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain DataTable RowChanged subscribers are notified
            ' before typed ones. The event's backing delegate is Nothing when no handler is
            ' attached, and then no typed event-args object is built.
            MyBase.OnRowChanged(e)
            If (Not (Me.SELDALIX_MstClntPrd2RowChangedEvent) Is Nothing) Then
                ' The row is cast to the typed class, and e.Action is passed through unchanged, so
                ' handlers see the same action (such as Add or Change) that the base event
                ' reported.
                RaiseEvent SELDALIX_MstClntPrd2RowChanged(Me, New SELDALIX_MstClntPrd2RowChangeEvent(CType(e.Row,SELDALIX_MstClntPrd2Row), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is applied, so handlers still see the row's previous
            ' values.
            MyBase.OnRowChanging(e)
            If (Not (Me.SELDALIX_MstClntPrd2RowChangingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClntPrd2RowChanging(Me, New SELDALIX_MstClntPrd2RowChangeEvent(CType(e.Row,SELDALIX_MstClntPrd2Row), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By this point the row's RowState is Deleted. Reading its current-version values in a
            ' handler throws DeletedRowInaccessibleException; only the Original version is
            ' readable.
            MyBase.OnRowDeleted(e)
            If (Not (Me.SELDALIX_MstClntPrd2RowDeletedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClntPrd2RowDeleted(Me, New SELDALIX_MstClntPrd2RowChangeEvent(CType(e.Row,SELDALIX_MstClntPrd2Row), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, while the row's values can still be read
            ' normally.
            MyBase.OnRowDeleting(e)
            If (Not (Me.SELDALIX_MstClntPrd2RowDeletingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClntPrd2RowDeleting(Me, New SELDALIX_MstClntPrd2RowChangeEvent(CType(e.Row,SELDALIX_MstClntPrd2Row), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSELDALIX_MstClntPrd2Row(ByVal row As SELDALIX_MstClntPrd2Row)
            ' Rows.Remove takes the row out of the collection at once, instead of marking it
            ' Deleted as row.Delete does, so no pending deletion remains for a later update. A row
            ' that is not in this table makes Remove throw.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
