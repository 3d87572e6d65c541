' Defines two strongly typed tables nested inside the DsProGenBo dataset. The first table turns
' the base DataTable's untyped row creation, cloning and row events into typed ones, and builds an
' XML schema description that avoids registering the dataset schema twice in a schema set. The
' second table can be built fresh, from an existing table whose settings it copies, or from
' serialized data. It exposes each column through a read-only property backed by a per-column
' field. The base DataTable machinery drives everything here: its NewRow, Clone and change
' notifications call back into these overrides.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_GarleNo
	
	Partial Public Class DsProGenBo
		Inherits Global.System.Data.DataSet
		
		Partial Public Class sp_EodValMethod_MainDataTable
			Inherits Global.System.Data.TypedTableBase(Of sp_EodValMethod_MainRow)
			
			''' <summary>
			''' Raised by the OnRowChanged override after the base DataTable has done its own
			''' handling, carrying the row cast to sp_EodValMethod_MainRow and the DataRowAction
			''' that caused the change.
			''' </summary>
			<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Event sp_EodValMethod_MainRowChanged As sp_EodValMethod_MainRowChangeEventHandler
			
			''' <summary>
			''' Raised by the OnRowDeleting override before the row is marked deleted, so handlers
			''' still see the row's current values.
			''' </summary>
			<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Event sp_EodValMethod_MainRowDeleting As sp_EodValMethod_MainRowChangeEventHandler
			
			''' <summary>
			''' Raised by the OnRowDeleted override once the base table has processed the deletion.
			''' </summary>
			<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Event sp_EodValMethod_MainRowDeleted As sp_EodValMethod_MainRowChangeEventHandler
			
			''' <summary>
			''' The row should come from this table's Newsp_EodValMethod_MainRow or NewRow;
			''' DataRowCollection.Add throws if the row already belongs to this or another table.
			''' </summary>
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Overloads Sub Addsp_EodValMethod_MainRow(ByVal row As sp_EodValMethod_MainRow)
				Me.Rows.Add(row)
			End Sub
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Overloads Function Addsp_EodValMethod_MainRow() As sp_EodValMethod_MainRow
				' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
				' holds.
				Dim rowsp_EodValMethod_MainRow As sp_EodValMethod_MainRow = CType(Me.NewRow,sp_EodValMethod_MainRow)
				' A zero-length array means no column values are supplied, so the row keeps the
				' values a new row starts with before it is appended.
				Dim columnValuesArray() As Object = New Object(-1) {}
				rowsp_EodValMethod_MainRow.ItemArray = columnValuesArray
				Me.Rows.Add(rowsp_EodValMethod_MainRow)
				Return rowsp_EodValMethod_MainRow
			End Function
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Overrides Function Clone() As Global.System.Data.DataTable
				' The base Clone builds the copy through CreateInstance, which is why the result
				' is already this typed class and the cast cannot fail.
				Dim cln As sp_EodValMethod_MainDataTable = CType(MyBase.Clone,sp_EodValMethod_MainDataTable)
				' Runs against the copy so that any per-column fields point at the copy's own
				' columns rather than at the original table's.
				cln.InitVars
				Return cln
			End Function
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
				' Lets the base DataTable create copies of the typed class instead of a plain
				' DataTable.
				Return New sp_EodValMethod_MainDataTable()
			End Function
			
			''' <summary>
			''' Called from Clone after the schema is copied; it has no column fields to bind for
			''' this table.
			''' </summary>
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Friend Sub InitVars()
			End Sub
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Private Sub InitClass()
			End Sub
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Function Newsp_EodValMethod_MainRow() As sp_EodValMethod_MainRow
				' The returned row is detached: it is not in Rows until passed to
				' Addsp_EodValMethod_MainRow.
				Return CType(Me.NewRow,sp_EodValMethod_MainRow)
			End Function
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
				' The base table calls this for every new row, which is what makes all rows of
				' this table typed rows.
				Return New sp_EodValMethod_MainRow(builder)
			End Function
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Function GetRowType() As Global.System.Type
				' Tells the base DataTable which row class to use where it needs the row type,
				' such as when building row arrays.
				Return GetType(sp_EodValMethod_MainRow)
			End Function
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
				' The base handler runs first. The event's hidden backing field is Nothing when no
				' handler is attached, so the wrapper argument is only built when someone is
				' listening.
				MyBase.OnRowChanged(e)
				If (Not (Me.sp_EodValMethod_MainRowChangedEvent) Is Nothing) Then
					RaiseEvent sp_EodValMethod_MainRowChanged(Me, New sp_EodValMethod_MainRowChangeEvent(CType(e.Row,sp_EodValMethod_MainRow), e.Action))
				End If
			End Sub
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
				' Same pattern as OnRowChanged: base handling first, then the typed event only if
				' a handler is attached.
				MyBase.OnRowChanging(e)
				If (Not (Me.sp_EodValMethod_MainRowChangingEvent) Is Nothing) Then
					RaiseEvent sp_EodValMethod_MainRowChanging(Me, New sp_EodValMethod_MainRowChangeEvent(CType(e.Row,sp_EodValMethod_MainRow), e.Action))
				End If
			End Sub
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
				' Base handling runs before any typed subscriber is told about the deletion.
				MyBase.OnRowDeleted(e)
				If (Not (Me.sp_EodValMethod_MainRowDeletedEvent) Is Nothing) Then
					RaiseEvent sp_EodValMethod_MainRowDeleted(Me, New sp_EodValMethod_MainRowChangeEvent(CType(e.Row,sp_EodValMethod_MainRow), e.Action))
				End If
			End Sub
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
				' Handlers run while the row still has its values, before the base table completes
				' the delete.
				MyBase.OnRowDeleting(e)
				If (Not (Me.sp_EodValMethod_MainRowDeletingEvent) Is Nothing) Then
					RaiseEvent sp_EodValMethod_MainRowDeleting(Me, New sp_EodValMethod_MainRowChangeEvent(CType(e.Row,sp_EodValMethod_MainRow), e.Action))
				End If
			End Sub
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Sub Removesp_EodValMethod_MainRow(ByVal row As sp_EodValMethod_MainRow)
				' Rows.Remove takes the row out at once, as a Delete followed by AcceptChanges
				' would, so no deleted row remains for a later update to act on; call Delete on
				' the row to keep that record.
				Me.Rows.Remove(row)
			End Sub
			
			''' <summary>
			''' Builds the complex type used when this table is XML-serialized on its own: a
			''' sequence of any schema content followed by diffgram content. It also makes sure the
			''' dataset schema is present in xs. If xs already holds a byte-for-byte equal schema
			''' under the same target namespace, it is not added again.
			''' </summary>
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
				Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
				Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
				' A fresh dataset instance supplies both the namespace written into the fixed
				' attribute and the full dataset schema that is compared and registered below.
				Dim ds As DsProGenBo = New DsProGenBo()
				Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
				any1.Namespace = "http://www.w3.org/2001/XMLSchema"
				' MinOccurs 0 with MaxOccurs Decimal.MaxValue means the inline XSD schema element
				' may be absent or appear any number of times.
				any1.MinOccurs = New Decimal(0)
				any1.MaxOccurs = Decimal.MaxValue
				any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
				sequence.Items.Add(any1)
				Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
				any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
				' The diffgram element must appear at least once, and Lax processing validates it
				' only where a matching schema is known.
				any2.MinOccurs = New Decimal(1)
				any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
				sequence.Items.Add(any2)
				Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
				attribute1.Name = "namespace"
				' Fixed-value attributes let a reader check both the namespace and the table type
				' name; any other value fails validation.
				attribute1.FixedValue = ds.Namespace
				type.Attributes.Add(attribute1)
				Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
				attribute2.Name = "tableTypeName"
				attribute2.FixedValue = "sp_EodValMethod_MainDataTable"
				type.Attributes.Add(attribute2)
				type.Particle = sequence
				Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
				' The comparison only runs when xs already has schemas for the dataset's target
				' namespace; otherwise the schema is added directly.
				If xs.Contains(dsSchema.TargetNamespace) Then
					Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
					Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
					Try 
						Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
						' The dataset schema is written once to s1; each candidate schema is
						' rewritten into s2, which is truncated each time so stale bytes from a
						' longer earlier candidate cannot remain.
						dsSchema.Write(s1)
						Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
						Do While schemas.MoveNext
							schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
							s2.SetLength(0)
							schema.Write(s2)
							' A length mismatch rules a candidate out without reading any bytes.
							' For example, 4200 against 4150 bytes skips straight to the next
							' schema.
							If (s1.Length = s2.Length) Then
								s1.Position = 0
								s2.Position = 0
								
								' Both streams are read in step. Because the lengths are equal, s2
								' cannot run out before s1, and the loop stops at the first pair
								' of bytes that differ.
								Do While ((s1.Position <> s1.Length)  _
											AndAlso (s1.ReadByte = s2.ReadByte))
									
									
								Loop
								' If s1 was read to its end, the candidate is treated as the same
								' schema and the type is returned without adding a duplicate. A
								' mismatch at byte 10 of 4200 leaves Position at 10, so the next
								' candidate is tried.
								If (s1.Position = s1.Length) Then
									Return type
								End If
							End If
							
						Loop
					Finally
						' The Finally block closes both streams whether the method returns early
						' from inside the loop or falls through.
						If (Not (s1) Is Nothing) Then
							s1.Close
						End If
						If (Not (s2) Is Nothing) Then
							s2.Close
						End If
					End Try
				End If
				' Reached when no equal schema was found, or when the namespace was absent
				' altogether.
				xs.Add(dsSchema)
				Return type
			End Function
		End Class
		
		<Global.System.Serializable(),  _
		 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
		Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
			Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
			
			''' <summary>
			''' The name set here is the one the table is known by inside the dataset and in XML.
			''' BeginInit and EndInit bracket InitClass so the column setup is applied as one
			''' initialization.
			''' </summary>
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Sub New()
				MyBase.New
				Me.TableName = "pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID"
				Me.BeginInit
				Me.InitClass
				Me.EndInit
			End Sub
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Friend Sub New(ByVal table As Global.System.Data.DataTable)
				MyBase.New
				Me.TableName = table.TableName
				' Case sensitivity, locale and namespace are copied only where the source differs
				' from its dataset. Otherwise this table keeps following whatever dataset it is
				' added to.
				If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
					Me.CaseSensitive = table.CaseSensitive
				End If
				' Locales are compared by their culture names, so two CultureInfo objects for the
				' same culture count as equal.
				If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
					Me.Locale = table.Locale
				End If
				If (table.Namespace <> table.DataSet.Namespace) Then
					Me.Namespace = table.Namespace
				End If
				' Prefix and MinimumCapacity are copied unconditionally, since they are not
				' inherited from the dataset.
				Me.Prefix = table.Prefix
				Me.MinimumCapacity = table.MinimumCapacity
			End Sub
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
				' The base constructor rebuilds the columns and rows from the serialized data
				' first, so InitVars runs only once they exist.
				MyBase.New(info, context)
				Me.InitVars
			End Sub
			
			''' <summary>
			''' Like every column property below, this returns the cached field for the column,
			''' which is Nothing until the field has been assigned.
			''' </summary>
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnqEventTrxID
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnqTrnCode
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnqProductType
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnRemarks
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property SettleIDColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnSettleID
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnSettleGroup
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property qVoucherIDColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnqVoucherID
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property MasterBuyIDColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnMasterBuyID
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property qTranMethodColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnqTranMethod
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnqFundCode
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property qCDSAccColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnqCDSAcc
				End Get
			End Property
			
			''' <summary>
			''' The date columns follow the same pattern; the property gives the DataColumn object
			''' itself, not a value from any row.
			''' </summary>
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnTradeDate
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnValueDate
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnPayDate
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnMaturityDate
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnAccDate
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property RevDateColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnRevDate
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnqAssetAccType
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnqCPCode
				End Get
			End Property
			
			''' <summary>
			''' The price columns are exposed the same way. Row values are read and written through
			''' the row class, not through these properties.
			''' </summary>
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnTranPrice
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property fTranRefPriceColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnfTranRefPrice
				End Get
			End Property
			
		End Class
		
	End Class
	
End Namespace
