Option Strict Off
Option Explicit On

Namespace RS_UtilityService
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SELDALIX_MstClntPrd2DataTable
        Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstClntPrd2Row)
        
        Private columncode As Global.System.Data.DataColumn
        
        Private columnacct_no As Global.System.Data.DataColumn
        
        Private columnprod_code As Global.System.Data.DataColumn
        
        Private columnclient_code As Global.System.Data.DataColumn
        
        Private columnbranch As Global.System.Data.DataColumn
        
        Private columnBFECode As Global.System.Data.DataColumn
        
        Private columnBFESubCode As Global.System.Data.DataColumn
        
        Private columndate_open As Global.System.Data.DataColumn
        
        Private columnwrap_code As Global.System.Data.DataColumn
        
        Private columne_bank As Global.System.Data.DataColumn
        
        Private columne_bank_acc As Global.System.Data.DataColumn
        
        Private columnOP_ip As Global.System.Data.DataColumn
        
        Private columnclient_name As Global.System.Data.DataColumn
        
        Private columncurrency As Global.System.Data.DataColumn
        
        Private columnauto_deduct As Global.System.Data.DataColumn
        
        Private columndate_close As Global.System.Data.DataColumn
        
        Private columnisBond As Global.System.Data.DataColumn
        
        Private columnisStructured As Global.System.Data.DataColumn
        
        Private columncustody_no As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SELDALIX_MstClntPrd2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property acct_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacct_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property prod_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprod_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property client_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property branchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFECodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFECode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFESubCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFESubCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property date_openColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_open
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property wrap_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwrap_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property e_bankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne_bank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property e_bank_accColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne_bank_acc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OP_ipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_ip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property client_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property currencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property auto_deductColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauto_deduct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property date_closeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_close
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property isBondColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisBond
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property isStructuredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisStructured
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property custody_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustody_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstClntPrd2Row
            Get
                Return CType(Me.Rows(index),SELDALIX_MstClntPrd2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_MstClntPrd2RowChanging As SELDALIX_MstClntPrd2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_MstClntPrd2RowChanged As SELDALIX_MstClntPrd2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_MstClntPrd2RowDeleting As SELDALIX_MstClntPrd2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_MstClntPrd2RowDeleted As SELDALIX_MstClntPrd2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_MstClntPrd2Row(ByVal row As SELDALIX_MstClntPrd2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            Dim rowSELDALIX_MstClntPrd2Row As SELDALIX_MstClntPrd2Row = CType(Me.NewRow,SELDALIX_MstClntPrd2Row)
            Dim columnValuesArray() As Object = New Object() {code, acct_no, prod_code, client_code, branch, BFECode, BFESubCode, date_open, wrap_code, e_bank, e_bank_acc, OP_ip, client_name, currency, auto_deduct, date_close, isBond, isStructured, custody_no}
            rowSELDALIX_MstClntPrd2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowSELDALIX_MstClntPrd2Row)
            Return rowSELDALIX_MstClntPrd2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SELDALIX_MstClntPrd2DataTable = CType(MyBase.Clone,SELDALIX_MstClntPrd2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SELDALIX_MstClntPrd2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columncode = New Global.System.Data.DataColumn("code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncode)
            Me.columnacct_no = New Global.System.Data.DataColumn("acct_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacct_no)
            Me.columnprod_code = New Global.System.Data.DataColumn("prod_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprod_code)
            Me.columnclient_code = New Global.System.Data.DataColumn("client_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_code)
            Me.columnbranch = New Global.System.Data.DataColumn("branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranch)
            Me.columnBFECode = New Global.System.Data.DataColumn("BFECode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFECode)
            Me.columnBFESubCode = New Global.System.Data.DataColumn("BFESubCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFESubCode)
            Me.columndate_open = New Global.System.Data.DataColumn("date_open", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_open)
            Me.columnwrap_code = New Global.System.Data.DataColumn("wrap_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwrap_code)
            Me.columne_bank = New Global.System.Data.DataColumn("e_bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_bank)
            Me.columne_bank_acc = New Global.System.Data.DataColumn("e_bank_acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_bank_acc)
            Me.columnOP_ip = New Global.System.Data.DataColumn("OP_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_ip)
            Me.columnclient_name = New Global.System.Data.DataColumn("client_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_name)
            Me.columncurrency = New Global.System.Data.DataColumn("currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency)
            Me.columnauto_deduct = New Global.System.Data.DataColumn("auto_deduct", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauto_deduct)
            Me.columndate_close = New Global.System.Data.DataColumn("date_close", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_close)
            Me.columnisBond = New Global.System.Data.DataColumn("isBond", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisBond)
            Me.columnisStructured = New Global.System.Data.DataColumn("isStructured", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisStructured)
            Me.columncustody_no = New Global.System.Data.DataColumn("custody_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustody_no)
            Me.columncode.AllowDBNull = false
            Me.columncode.MaxLength = 15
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSELDALIX_MstClntPrd2Row() As SELDALIX_MstClntPrd2Row
            Return CType(Me.NewRow,SELDALIX_MstClntPrd2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SELDALIX_MstClntPrd2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SELDALIX_MstClntPrd2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SELDALIX_MstClntPrd2RowChangedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClntPrd2RowChanged(Me, New SELDALIX_MstClntPrd2RowChangeEvent(CType(e.Row,SELDALIX_MstClntPrd2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SELDALIX_MstClntPrd2RowChangingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClntPrd2RowChanging(Me, New SELDALIX_MstClntPrd2RowChangeEvent(CType(e.Row,SELDALIX_MstClntPrd2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SELDALIX_MstClntPrd2RowDeletedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClntPrd2RowDeleted(Me, New SELDALIX_MstClntPrd2RowChangeEvent(CType(e.Row,SELDALIX_MstClntPrd2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SELDALIX_MstClntPrd2RowDeletingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClntPrd2RowDeleting(Me, New SELDALIX_MstClntPrd2RowChangeEvent(CType(e.Row,SELDALIX_MstClntPrd2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSELDALIX_MstClntPrd2Row(ByVal row As SELDALIX_MstClntPrd2Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
