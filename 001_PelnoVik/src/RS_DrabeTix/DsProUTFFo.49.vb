' Defines the typed table for DsProUTFFo that holds fifteen columns: Decimal amounts, Double
' rates, a short charge code string and an error-message string. The column fields are either
' created in InitClass or re-bound by name in InitVars after cloning or deserialization, and every
' column property reads those fields. Rows come from NewRow through NewRowFromBuilder, so every
' row is a sp_GetCommisionChargesRateRow, and the typed row events wrap the base DataTable events.
' GetTypedTableSchema describes the table for XML schema consumers and adds the dataset's schema
' to a schema set once, skipping it when a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetCommisionChargesRateDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetCommisionChargesRateRow)
        
        ''' <summary>
        ''' Copies only table-level settings from another table, not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source's
        ''' DataSet, so values the source merely inherits are not fixed on this table. The source
        ''' must belong to a DataSet, because a table with no DataSet makes the comparison below
        ''' throw a NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString form, so two CultureInfo objects with
            ' the same culture name count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns and rows from the serialized data, but the
        ''' column fields stay unset until InitVars binds them to the restored columns by name.
        ''' Without that call every column property would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' This and the column properties below return the cached DataColumn fields, which are set
        ''' only by InitClass or InitVars. Code can use them in place of string lookups into
        ''' Columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpfrontAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpfrontRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ChargeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChargeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgUpfrontAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpgUpfrontAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpfUpfrontRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpfUpfrontRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpgCommAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgCommRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpgCommRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedeemRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedeemRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedeemFeeAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedeemFeeAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwitchFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwitchFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sErrMsgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsErrMsg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpfrontTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommTax
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count. It is hidden from designer property grids by Browsable(false).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows and casts the result. An index outside 0 to Count-1 throws from the
        ''' underlying collection. The cast holds because NewRowFromBuilder makes every row of this
        ''' table the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetCommisionChargesRateRow
            Get
                Return CType(Me.Rows(index),sp_GetCommisionChargesRateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Attaches a row that already exists. The row must have been made by this table's NewRow
        ''' and must not already be in a table; otherwise the row collection throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GetCommisionChargesRateRow(ByVal row As sp_GetCommisionChargesRateRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call, then returns it. Because the numeric
        ''' parameters are value types, this overload cannot store DBNull in those columns. A caller
        ''' who needs nulls must use NewRow and the single-row Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GetCommisionChargesRateRow( _
                    ByVal UpfrontAmount As Decimal,  _
                    ByVal UpfrontRate As Double,  _
                    ByVal CommAmount As Decimal,  _
                    ByVal CommRate As Double,  _
                    ByVal ChargeCode As String,  _
                    ByVal CpgUpfrontAmt As Decimal,  _
                    ByVal CpfUpfrontRate As Double,  _
                    ByVal CpgCommAmt As Decimal,  _
                    ByVal CpgCommRate As Double,  _
                    ByVal RedeemRate As Double,  _
                    ByVal RedeemFeeAmt As Decimal,  _
                    ByVal SwitchFee As Decimal,  _
                    ByVal sErrMsg As String,  _
                    ByVal UpfrontTax As Decimal,  _
                    ByVal CommTax As Decimal) As sp_GetCommisionChargesRateRow
            Dim rowsp_GetCommisionChargesRateRow As sp_GetCommisionChargesRateRow = CType(Me.NewRow,sp_GetCommisionChargesRateRow)
            ' The array order must match the column order created in InitClass, because ItemArray
            ' assigns values by position. For example, swapping ChargeCode and sErrMsg here would
            ' put the message into the five-character column, and a message longer than five
            ' characters would be rejected.
            Dim columnValuesArray() As Object = New Object() {UpfrontAmount, UpfrontRate, CommAmount, CommRate, ChargeCode, CpgUpfrontAmt, CpfUpfrontRate, CpgCommAmt, CpgCommRate, RedeemRate, RedeemFeeAmt, SwitchFee, sErrMsg, UpfrontTax, CommTax}
            ' Setting ItemArray converts each value to its column's type and enforces MaxLength. A
            ' ChargeCode longer than 5 characters or an sErrMsg longer than 250 characters throws
            ' before the row is added.
            rowsp_GetCommisionChargesRateRow.ItemArray = columnValuesArray
            ' Adding the row raises RowChanging and RowChanged with the Add action, so the typed
            ' events below fire for this call.
            Me.Rows.Add(rowsp_GetCommisionChargesRateRow)
            Return rowsp_GetCommisionChargesRateRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance that CreateInstance supplies. This
        ''' makes the cast safe. InitVars then points the clone's column fields at the clone's own
        ''' columns, so its column properties do not return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_GetCommisionChargesRateDataTable = CType(MyBase.Clone,sp_GetCommisionChargesRateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets Clone, Copy and similar base operations create this typed class instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_GetCommisionChargesRateDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field by looking the column up by name. A name missing from Columns
        ''' leaves its field as Nothing, so these names must match the ones created in InitClass
        ''' exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUpfrontAmount = MyBase.Columns("UpfrontAmount")
            Me.columnUpfrontRate = MyBase.Columns("UpfrontRate")
            Me.columnCommAmount = MyBase.Columns("CommAmount")
            Me.columnCommRate = MyBase.Columns("CommRate")
            Me.columnChargeCode = MyBase.Columns("ChargeCode")
            Me.columnCpgUpfrontAmt = MyBase.Columns("CpgUpfrontAmt")
            Me.columnCpfUpfrontRate = MyBase.Columns("CpfUpfrontRate")
            Me.columnCpgCommAmt = MyBase.Columns("CpgCommAmt")
            Me.columnCpgCommRate = MyBase.Columns("CpgCommRate")
            Me.columnRedeemRate = MyBase.Columns("RedeemRate")
            Me.columnRedeemFeeAmt = MyBase.Columns("RedeemFeeAmt")
            Me.columnSwitchFee = MyBase.Columns("SwitchFee")
            Me.columnsErrMsg = MyBase.Columns("sErrMsg")
            Me.columnUpfrontTax = MyBase.Columns("UpfrontTax")
            Me.columnCommTax = MyBase.Columns("CommTax")
        End Sub
        
        ''' <summary>
        ''' Creates the fifteen columns in a fixed order. That order sets the positions used by
        ''' ItemArray in the Add overload and the element order in XML output. MappingType.Element
        ''' writes each value as a child element rather than as an attribute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The columns take no expression and keep the default AllowDBNull, so every column
            ' accepts DBNull unless code elsewhere changes that.
            Me.columnUpfrontAmount = New Global.System.Data.DataColumn("UpfrontAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontAmount)
            Me.columnUpfrontRate = New Global.System.Data.DataColumn("UpfrontRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontRate)
            Me.columnCommAmount = New Global.System.Data.DataColumn("CommAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommAmount)
            Me.columnCommRate = New Global.System.Data.DataColumn("CommRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommRate)
            Me.columnChargeCode = New Global.System.Data.DataColumn("ChargeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeCode)
            Me.columnCpgUpfrontAmt = New Global.System.Data.DataColumn("CpgUpfrontAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgUpfrontAmt)
            Me.columnCpfUpfrontRate = New Global.System.Data.DataColumn("CpfUpfrontRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpfUpfrontRate)
            Me.columnCpgCommAmt = New Global.System.Data.DataColumn("CpgCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgCommAmt)
            Me.columnCpgCommRate = New Global.System.Data.DataColumn("CpgCommRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgCommRate)
            Me.columnRedeemRate = New Global.System.Data.DataColumn("RedeemRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemRate)
            Me.columnRedeemFeeAmt = New Global.System.Data.DataColumn("RedeemFeeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemFeeAmt)
            Me.columnSwitchFee = New Global.System.Data.DataColumn("SwitchFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwitchFee)
            Me.columnsErrMsg = New Global.System.Data.DataColumn("sErrMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsErrMsg)
            Me.columnUpfrontTax = New Global.System.Data.DataColumn("UpfrontTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontTax)
            Me.columnCommTax = New Global.System.Data.DataColumn("CommTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommTax)
            ' Only the two string columns get a length limit: 5 characters for the charge code and
            ' 250 for the message. Longer values are rejected when assigned.
            Me.columnChargeCode.MaxLength = 5
            Me.columnsErrMsg.MaxLength = 250
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with every column at its default (DBNull). It appears in Rows
        ''' only after it is passed to Addsp_GetCommisionChargesRateRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetCommisionChargesRateRow() As sp_GetCommisionChargesRateRow
            Return CType(Me.NewRow,sp_GetCommisionChargesRateRow)
        End Function
        
        ''' <summary>
        ''' This is the hook the base class calls whenever it needs a row, from NewRow, loading or
        ''' merging. It is why every row of this table is the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_GetCommisionChargesRateRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row class this table holds, so row arrays it creates use the
        ''' typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_GetCommisionChargesRateRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first and raises the untyped RowChanged event. The typed event
        ''' follows only when at least one handler is attached, which avoids building event
        ''' arguments nobody reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_GetCommisionChargesRateRowChangedEvent) Is Nothing) Then
                ' The cast of e.Row relies on NewRowFromBuilder having created every row as the
                ' typed class.
                RaiseEvent sp_GetCommisionChargesRateRowChanged(Me, New sp_GetCommisionChargesRateRowChangeEvent(CType(e.Row,sp_GetCommisionChargesRateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The typed event is raised before the change is committed. An exception thrown by a
        ''' handler propagates out of the operation that caused the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler raises the untyped RowChanging first, so untyped handlers always
            ' run before typed ones.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GetCommisionChargesRateRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GetCommisionChargesRateRowChanging(Me, New sp_GetCommisionChargesRateRowChangeEvent(CType(e.Row,sp_GetCommisionChargesRateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The typed event follows the base RowDeleted event. By then the row has been deleted, so
        ''' a handler may not be able to read the row's current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GetCommisionChargesRateRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GetCommisionChargesRateRowDeleted(Me, New sp_GetCommisionChargesRateRowChangeEvent(CType(e.Row,sp_GetCommisionChargesRateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete takes effect, after the base RowDeleting event. The row's
        ''' values are still readable here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GetCommisionChargesRateRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_GetCommisionChargesRateRowDeleting(Me, New sp_GetCommisionChargesRateRowChangeEvent(CType(e.Row,sp_GetCommisionChargesRateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection entirely instead of marking it deleted. A later
        ''' update through an adapter therefore sees no pending delete for it. A row that does not
        ''' belong to this table makes the collection throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetCommisionChargesRateRow(ByVal row As sp_GetCommisionChargesRateRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that describes this table to XML schema consumers. The type
        ''' holds an open sequence and two fixed attributes giving the dataset namespace and this
        ''' table's type name. It also makes sure the dataset's own schema is present in xs, adding
        ''' it only when no byte-identical copy is already registered under the same target
        ''' namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProUTFFo is created only to read its Namespace and produce its
            ' serializable schema.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' from zero up to unbounded, and validates them laxly. This lets an inline schema come
            ' before the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle represents an unbounded maximum.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the DataSet diffgram
            ' namespace. The default MaxOccurs of 1 applies because none is set.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GetCommisionChargesRateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Both the duplicate check and the final add use the schema serialized from a fresh
            ' dataset instance.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas registered under the dataset's target namespace are compared; when none
            ' exists there, the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the dataset schema as bytes once, and each candidate is written to
                    ' s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reset before each candidate so bytes left by a longer earlier
                        ' candidate cannot affect the length test or the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different byte length are skipped without a byte
                        ' comparison. Both positions are rewound because writing left them at the
                        ' end of each stream.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass and stops at the first
                            ' mismatch or when s1 is used up. For two 1200-byte schemas that
                            ' differ at byte 40, the loop stops with s1.Position at 40, so that
                            ' candidate does not match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equals Length only if every byte matched. The schema is
                            ' already present, so the type is returned without adding anything,
                            ' and the Finally block still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit, whether by the early return, by
                    ' running out of candidates, or by an exception from writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema is registered under the target namespace or none matched byte
            ' for byte. Adding here means repeated calls with the same set do not register
            ' identical copies.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
