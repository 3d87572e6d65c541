' Defines two strongly typed DataTable classes nested in the DsProGenBo DataSet, each bound to a
' fixed table name and row type. The first, spFOAAATrnBatchProcessEQTAvgDataTable, forwards
' row-deleting notifications as a typed event, removes rows, and builds the XML schema type that
' represents the table when it is serialized. The second, sp_BBG_ZALRORENTranCshDataTable, caches
' thirty-one DataColumn references and exposes them through read-only properties. It also offers
' two ways to add rows, a positional indexer and a Count. Its constructors and Clone finish by
' calling InitClass or InitVars, so a table made by any path gets its column setup or column
' fields before use.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_LimitEngine
	
	Partial Public Class DsProGenBo
		Inherits DataSet
		
		Partial Public Class spFOAAATrnBatchProcessEQTAvgDataTable
			Inherits TypedTableBase(Of spFOAAATrnBatchProcessEQTAvgRow)
			
			''' <summary>
			''' Runs whenever a row of this table is about to be deleted, and re-raises the
			''' notification with the row already cast to the typed row class.
			''' </summary>
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
				' The base call comes first, so the untyped DataTable.RowDeleting handlers see the
				' deletion before the typed handlers do.
				MyBase.OnRowDeleting(e)
				' The event field is tested before the event is raised, so no argument object is
				' built when nobody listens. CType throws if the row is not a
				' spFOAAATrnBatchProcessEQTAvgRow.
				If (Not (Me.spFOAAATrnBatchProcessEQTAvgRowDeletingEvent) Is Nothing) Then
					RaiseEvent spFOAAATrnBatchProcessEQTAvgRowDeleting(Me, New spFOAAATrnBatchProcessEQTAvgRowChangeEvent(CType(e.Row,spFOAAATrnBatchProcessEQTAvgRow), e.Action))
				End If
			End Sub
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Sub RemovespFOAAATrnBatchProcessEQTAvgRow(ByVal row As spFOAAATrnBatchProcessEQTAvgRow)
				' Rows.Remove detaches the row from the collection at once rather than marking it
				' Deleted, so no pending delete is left for a later update pass to send.
				Me.Rows.Remove(row)
			End Sub
			
			''' <summary>
			''' Builds the complex type that stands for this table in an XML schema, and registers
			''' the whole DataSet's schema in the given set unless an identical one is already
			''' there.
			''' </summary>
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
				Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
				Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
				' A throwaway DsProGenBo instance supplies the DataSet namespace and the
				' serializable DataSet schema used below.
				Dim ds As DsProGenBo = New DsProGenBo()
				' The first wildcard accepts any number of XSD elements, from zero up to
				' Decimal.MaxValue, which stands for unbounded, and validates them laxly.
				Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
				any1.Namespace = "http://www.w3.org/2001/XMLSchema"
				any1.MinOccurs = New Decimal(0)
				any1.MaxOccurs = Decimal.MaxValue
				any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
				sequence.Items.Add(any1)
				' The second wildcard requires at least one element from the diffgram namespace.
				' MaxOccurs is left at its default of one.
				Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
				any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
				any2.MinOccurs = New Decimal(1)
				any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
				sequence.Items.Add(any2)
				' The fixed "namespace" and "tableTypeName" attributes let a reader of the schema
				' match this complex type back to this DataSet and table class.
				Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
				attribute1.Name = "namespace"
				attribute1.FixedValue = ds.Namespace
				type.Attributes.Add(attribute1)
				Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
				attribute2.Name = "tableTypeName"
				attribute2.FixedValue = "spFOAAATrnBatchProcessEQTAvgDataTable"
				type.Attributes.Add(attribute2)
				type.Particle = sequence
				Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
				' The DataSet schema is only added when the set does not already hold an identical
				' copy; a second copy under the same target namespace would duplicate definitions.
				If xs.Contains(dsSchema.TargetNamespace) Then
					' Each schema is written to a memory stream so that two schemas can be
					' compared as raw serialized bytes.
					Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
					Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
					Try 
						Dim schema As System.Xml.Schema.XmlSchema = Nothing
						dsSchema.Write(s1)
						' Walks every schema already registered under the DataSet's target
						' namespace and compares each one with the freshly built schema.
						Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
						Do While schemas.MoveNext
							schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
							' s2 is reused for every candidate schema, so it is cut back to zero
							' length before each write.
							s2.SetLength(0)
							schema.Write(s2)
							' Schemas whose serialized lengths differ are skipped without any byte
							' comparison. Only equal lengths are rewound and compared.
							If (s1.Length = s2.Length) Then
								s1.Position = 0
								s2.Position = 0
								
								' Both streams advance one byte per ReadByte, and the loop exits
								' at the first unequal pair. Example: two 500-byte writes that
								' match throughout leave s1.Position at 500, equal to its Length.
								Do While ((s1.Position <> s1.Length)  _
											AndAlso (s1.ReadByte = s2.ReadByte))
									
									
								Loop
								' Reaching the end of s1 counts as a match, so the existing schema
								' is kept and the type is returned without calling xs.Add.
								If (s1.Position = s1.Length) Then
									Return type
								End If
							End If
							
						Loop
					Finally
						' The Finally block closes both streams whether the comparison returns
						' early, finishes, or a Write throws.
						If (Not (s1) Is Nothing) Then
							s1.Close
						End If
						If (Not (s2) Is Nothing) Then
							s2.Close
						End If
					End Try
				End If
				' Reached when the namespace is absent from the set or no candidate matched byte
				' for byte.
				xs.Add(dsSchema)
				Return type
			End Function
		End Class
		
		'''<summary>
		'''Represents the strongly named DataTable class.
		'''</summary>
		<Serializable(),  _
		 XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
		Partial Public Class sp_BBG_ZALRORENTranCshDataTable
			Inherits TypedTableBase(Of sp_BBG_ZALRORENTranCshRow)
			
			''' <summary>
			''' Each of these thirty-one fields is returned unchanged by its matching read-only
			''' Column property. The properties hold no logic of their own, so they show whatever
			''' InitClass or InitVars stored here.
			''' </summary>
			Private columnOPERATION_TYPE As DataColumn
			
			Private columnPP_NUMBER As DataColumn
			
			Private columnTICKER As DataColumn
			
			Private columnPROGRAM_TYPE As DataColumn
			
			Private columnCOUPON As DataColumn
			
			Private columnMATURITY_DATE As DataColumn
			
			Private columnCURRENCY As DataColumn
			
			Private columnSERIES As DataColumn
			
			Private columnPERM_RULE As DataColumn
			
			Private columnCOUPON_FREQUENCY As DataColumn
			
			Private columnFIRST_COUPON_DATE As DataColumn
			
			Private columnDELIVERY_TYPE As DataColumn
			
			Private columnUSER_DEFINED_ID As DataColumn
			
			Private columnSETTLE_TYPE As DataColumn
			
			Private columnCALC_TYPE As DataColumn
			
			Private columnDAY_TYPE As DataColumn
			
			Private columnANNOUNCE_DATE As DataColumn
			
			Private columnPAR_AMOUNT As DataColumn
			
			Private columnISSUE_DATE As DataColumn
			
			Private columnMIN_PIECE As DataColumn
			
			Private columnFIRST_SETTLE_DATE As DataColumn
			
			Private columnMIN_INCREMENT As DataColumn
			
			Private columnISSUE_AMOUNT As DataColumn
			
			Private columnISSUE_PRICE As DataColumn
			
			Private columnSecurity As DataColumn
			
			Private columnSide As DataColumn
			
			Private columnQuantity As DataColumn
			
			Private columnAccount As DataColumn
			
			Private columnBroker As DataColumn
			
			Private columnPrice As DataColumn
			
			Private columnTrade_Flat As DataColumn
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Sub New()
				' Sets the fixed table name, then brackets InitClass between BeginInit and EndInit
				' so that the table setup runs as one initialization block.
				MyBase.New
				Me.TableName = "sp_BBG_ZALRORENTranCsh"
				Me.BeginInit
				Me.InitClass
				Me.EndInit
			End Sub
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Friend Sub New(ByVal table As DataTable)
				MyBase.New
				Me.TableName = table.TableName
				' CaseSensitive, Locale and Namespace are copied only when they differ from the
				' owning DataSet's values. Settings that match are left alone, so this table does
				' not pin values that equal the DataSet's.
				If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
					Me.CaseSensitive = table.CaseSensitive
				End If
				' Locales are compared by their culture name string, so two CultureInfo objects
				' for the same culture count as equal here.
				If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
					Me.Locale = table.Locale
				End If
				If (table.Namespace <> table.DataSet.Namespace) Then
					Me.Namespace = table.Namespace
				End If
				' Prefix and MinimumCapacity are copied unconditionally because they are not
				' checked against the DataSet.
				Me.Prefix = table.Prefix
				Me.MinimumCapacity = table.MinimumCapacity
			End Sub
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
				' The base constructor restores the table from serialization data, then InitVars
				' runs against the restored table.
				MyBase.New(info, context)
				Me.InitVars
			End Sub
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property OPERATION_TYPEColumn() As DataColumn
				Get
					Return Me.columnOPERATION_TYPE
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property PP_NUMBERColumn() As DataColumn
				Get
					Return Me.columnPP_NUMBER
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property TICKERColumn() As DataColumn
				Get
					Return Me.columnTICKER
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property PROGRAM_TYPEColumn() As DataColumn
				Get
					Return Me.columnPROGRAM_TYPE
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property COUPONColumn() As DataColumn
				Get
					Return Me.columnCOUPON
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property MATURITY_DATEColumn() As DataColumn
				Get
					Return Me.columnMATURITY_DATE
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property CURRENCYColumn() As DataColumn
				Get
					Return Me.columnCURRENCY
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property SERIESColumn() As DataColumn
				Get
					Return Me.columnSERIES
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property PERM_RULEColumn() As DataColumn
				Get
					Return Me.columnPERM_RULE
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property COUPON_FREQUENCYColumn() As DataColumn
				Get
					Return Me.columnCOUPON_FREQUENCY
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property FIRST_COUPON_DATEColumn() As DataColumn
				Get
					Return Me.columnFIRST_COUPON_DATE
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property DELIVERY_TYPEColumn() As DataColumn
				Get
					Return Me.columnDELIVERY_TYPE
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property USER_DEFINED_IDColumn() As DataColumn
				Get
					Return Me.columnUSER_DEFINED_ID
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property SETTLE_TYPEColumn() As DataColumn
				Get
					Return Me.columnSETTLE_TYPE
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property CALC_TYPEColumn() As DataColumn
				Get
					Return Me.columnCALC_TYPE
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property DAY_TYPEColumn() As DataColumn
				Get
					Return Me.columnDAY_TYPE
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property ANNOUNCE_DATEColumn() As DataColumn
				Get
					Return Me.columnANNOUNCE_DATE
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property PAR_AMOUNTColumn() As DataColumn
				Get
					Return Me.columnPAR_AMOUNT
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property ISSUE_DATEColumn() As DataColumn
				Get
					Return Me.columnISSUE_DATE
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property MIN_PIECEColumn() As DataColumn
				Get
					Return Me.columnMIN_PIECE
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property FIRST_SETTLE_DATEColumn() As DataColumn
				Get
					Return Me.columnFIRST_SETTLE_DATE
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property MIN_INCREMENTColumn() As DataColumn
				Get
					Return Me.columnMIN_INCREMENT
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property ISSUE_AMOUNTColumn() As DataColumn
				Get
					Return Me.columnISSUE_AMOUNT
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property ISSUE_PRICEColumn() As DataColumn
				Get
					Return Me.columnISSUE_PRICE
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property SecurityColumn() As DataColumn
				Get
					Return Me.columnSecurity
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property SideColumn() As DataColumn
				Get
					Return Me.columnSide
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property QuantityColumn() As DataColumn
				Get
					Return Me.columnQuantity
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property AccountColumn() As DataColumn
				Get
					Return Me.columnAccount
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property BrokerColumn() As DataColumn
				Get
					Return Me.columnBroker
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property PriceColumn() As DataColumn
				Get
					Return Me.columnPrice
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property Trade_FlatColumn() As DataColumn
				Get
					Return Me.columnTrade_Flat
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
			 Browsable(false)>  _
			Public ReadOnly Property Count() As Integer
				Get
					' Mirrors Rows.Count. Browsable(false) keeps it out of designer property
					' grids.
					Return Me.Rows.Count
				End Get
			End Property
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BBG_ZALRORENTranCshRow
				Get
					' Uses the zero-based position in Rows, which throws for an index outside 0 to
					' Count-1, and casts the row to the typed row class.
					Return CType(Me.Rows(index),sp_BBG_ZALRORENTranCshRow)
				End Get
			End Property
			
			''' <summary>
			''' The four typed row events share one handler type and are declared for callers to
			''' subscribe to.
			''' </summary>
			<GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Event sp_BBG_ZALRORENTranCshRowChanging As sp_BBG_ZALRORENTranCshRowChangeEventHandler
			
			<GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Event sp_BBG_ZALRORENTranCshRowChanged As sp_BBG_ZALRORENTranCshRowChangeEventHandler
			
			<GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Event sp_BBG_ZALRORENTranCshRowDeleting As sp_BBG_ZALRORENTranCshRowChangeEventHandler
			
			<GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Event sp_BBG_ZALRORENTranCshRowDeleted As sp_BBG_ZALRORENTranCshRowChangeEventHandler
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Overloads Sub Addsp_BBG_ZALRORENTranCshRow(ByVal row As sp_BBG_ZALRORENTranCshRow)
				' The row must come from this table's NewRow and must not already be in the table;
				' otherwise DataRowCollection.Add throws.
				Me.Rows.Add(row)
			End Sub
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Overloads Function Addsp_BBG_ZALRORENTranCshRow( _
						ByVal OPERATION_TYPE As String,  _
						ByVal PP_NUMBER As String,  _
						ByVal TICKER As String,  _
						ByVal PROGRAM_TYPE As String,  _
						ByVal COUPON As Double,  _
						ByVal MATURITY_DATE As Date,  _
						ByVal CURRENCY As String,  _
						ByVal SERIES As Long,  _
						ByVal PERM_RULE As String,  _
						ByVal COUPON_FREQUENCY As String,  _
						ByVal FIRST_COUPON_DATE As String,  _
						ByVal DELIVERY_TYPE As String,  _
						ByVal USER_DEFINED_ID As String,  _
						ByVal SETTLE_TYPE As Integer,  _
						ByVal CALC_TYPE As Integer,  _
						ByVal DAY_TYPE As Integer,  _
						ByVal ANNOUNCE_DATE As String,  _
						ByVal PAR_AMOUNT As Integer,  _
						ByVal ISSUE_DATE As Date,  _
						ByVal MIN_PIECE As String,  _
						ByVal FIRST_SETTLE_DATE As Date,  _
						ByVal MIN_INCREMENT As String,  _
						ByVal ISSUE_AMOUNT As String,  _
						ByVal ISSUE_PRICE As String,  _
						ByVal Security As String,  _
						ByVal Side As String,  _
						ByVal Quantity As Decimal,  _
						ByVal Account As String,  _
						ByVal Broker As String,  _
						ByVal Price As Integer,  _
						ByVal Trade_Flat As String) As sp_BBG_ZALRORENTranCshRow
				' NewRow yields a typed row through the table's row factory, so the CType cast
				' only works for rows built by this table.
				Dim rowsp_BBG_ZALRORENTranCshRow As sp_BBG_ZALRORENTranCshRow = CType(Me.NewRow,sp_BBG_ZALRORENTranCshRow)
				' The values are assigned by position, so their order must follow the table's
				' column order. For example, element 0 (OPERATION_TYPE) fills the first column,
				' and element 30 (Trade_Flat) fills the thirty-first.
				Dim columnValuesArray() As Object = New Object() {OPERATION_TYPE, PP_NUMBER, TICKER, PROGRAM_TYPE, COUPON, MATURITY_DATE, CURRENCY, SERIES, PERM_RULE, COUPON_FREQUENCY, FIRST_COUPON_DATE, DELIVERY_TYPE, USER_DEFINED_ID, SETTLE_TYPE, CALC_TYPE, DAY_TYPE, ANNOUNCE_DATE, PAR_AMOUNT, ISSUE_DATE, MIN_PIECE, FIRST_SETTLE_DATE, MIN_INCREMENT, ISSUE_AMOUNT, ISSUE_PRICE, Security, Side, Quantity, Account, Broker, Price, Trade_Flat}
				' Setting ItemArray converts each value to its column's type and throws if a value
				' cannot be converted. Because every parameter here is a plain value, this
				' overload cannot store DBNull in a column.
				rowsp_BBG_ZALRORENTranCshRow.ItemArray = columnValuesArray
				' Rows.Add enforces the table's constraints and raises the row change events. If
				' it throws, the new row stays detached and is not returned.
				Me.Rows.Add(rowsp_BBG_ZALRORENTranCshRow)
				Return rowsp_BBG_ZALRORENTranCshRow
			End Function
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Overrides Function Clone() As DataTable
				' DataTable.Clone builds the new table through CreateInstance, which is why the
				' result can be cast to the typed class. It copies the structure but no rows.
				Dim cln As sp_BBG_ZALRORENTranCshDataTable = CType(MyBase.Clone,sp_BBG_ZALRORENTranCshDataTable)
				' InitVars runs on the clone so that its column fields are set for the clone
				' rather than left unset.
				cln.InitVars
				Return cln
			End Function
			
			<DebuggerNonUserCodeAttribute(),  _
			 GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Function CreateInstance() As DataTable
				' Returning the typed class here makes base operations such as Clone produce an
				' sp_BBG_ZALRORENTranCshDataTable instead of a plain DataTable.
				Return New sp_BBG_ZALRORENTranCshDataTable
			End Function
			
		End Class
		
	End Class
	
End Namespace
