' Defines strongly typed ADO.NET tables inside the DsProUTFFo DataSet: one holds unit price rows
' keyed by stock code and value date, and the other holds edit and reversal view rows that expose
' their columns through typed properties. InitClass builds the unit price columns in a fixed
' order, adds the two-column primary key and sets the null and length rules. InitVars looks the
' same columns up again by name after a clone. NewRowFromBuilder makes every new row a typed row,
' and the OnRow overrides relay each base row event to a typed event. GetTypedTableSchema gives
' XML serialization a schema and registers the DataSet schema in the caller's schema set at most
' once per identical copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits System.Data.DataSet
    
    Partial Public Class BoUTFUnitPricesTrnDataTable
        Inherits System.Data.TypedTableBase(Of BoUTFUnitPricesTrnRow)
        
        ''' <summary>
        ''' Changing and Deleting are raised before the base table applies a row change or delete,
        ''' and Changed and Deleted after it; each carries the typed row and the DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoUTFUnitPricesTrnRowChanging As BoUTFUnitPricesTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoUTFUnitPricesTrnRowChanged As BoUTFUnitPricesTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoUTFUnitPricesTrnRowDeleting As BoUTFUnitPricesTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoUTFUnitPricesTrnRowDeleted As BoUTFUnitPricesTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was already built, normally from NewBoUTFUnitPricesTrnRow. Rows.Add
        ''' throws if the row belongs to another table, or if its stock code and value date pair is
        ''' already present while constraints are enforced.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoUTFUnitPricesTrnRow(ByVal row As BoUTFUnitPricesTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoUTFUnitPricesTrnRow(ByVal qStockCode As String, ByVal ValueDate As Date, ByVal BuyPrice As Double, ByVal RedeemPrice As Double, ByVal ValuePrice As Double, ByVal ValuePrice12D As Double, ByVal HWM As Double, ByVal GrossPerfFeePrice As Double, ByVal KeyInBy As String, ByVal KeyInDate As Date) As BoUTFUnitPricesTrnRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds.
            Dim rowBoUTFUnitPricesTrnRow As BoUTFUnitPricesTrnRow = CType(Me.NewRow,BoUTFUnitPricesTrnRow)
            ' The array positions must match the column order created in InitClass: qStockCode at
            ' 0, ValueDate at 1, BuyPrice at 2, and so on up to KeyInDate at 9. If a column is
            ' reordered there, these values land in the wrong columns or fail type conversion.
            Dim columnValuesArray() As Object = New Object() {qStockCode, ValueDate, BuyPrice, RedeemPrice, ValuePrice, ValuePrice12D, HWM, GrossPerfFeePrice, KeyInBy, KeyInDate}
            rowBoUTFUnitPricesTrnRow.ItemArray = columnValuesArray
            ' The row is validated when it is added, not before. A KeyInBy or qStockCode longer
            ' than 50 characters, or a duplicate stock code and value date pair, makes this call
            ' throw.
            Me.Rows.Add(rowBoUTFUnitPricesTrnRow)
            Return rowBoUTFUnitPricesTrnRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCodeValueDate(ByVal qStockCode As String, ByVal ValueDate As Date) As BoUTFUnitPricesTrnRow
            ' Rows.Find needs the primary key set at the unique constraint in InitClass, and the
            ' values must be in key order: stock code first, then value date. It returns Nothing
            ' when no row matches, so callers must check before using the result.
            Return CType(Me.Rows.Find(New Object() {qStockCode, ValueDate}),BoUTFUnitPricesTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance and copies the schema, but not
            ' this class's private column fields. InitVars rebinds them by name so the copy's
            ' typed accessors point at the copy's own columns, not at Nothing.
            Dim cln As BoUTFUnitPricesTrnDataTable = CType(MyBase.Clone,BoUTFUnitPricesTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' The base Clone and Copy use this to produce the typed table instead of a plain
            ' DataTable, which the cast in Clone relies on.
            Return New BoUTFUnitPricesTrnDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnBuyPrice = MyBase.Columns("BuyPrice")
            Me.columnRedeemPrice = MyBase.Columns("RedeemPrice")
            Me.columnValuePrice = MyBase.Columns("ValuePrice")
            Me.columnValuePrice12D = MyBase.Columns("ValuePrice12D")
            Me.columnHWM = MyBase.Columns("HWM")
            Me.columnGrossPerfFeePrice = MyBase.Columns("GrossPerfFeePrice")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnValueDate = New System.Data.DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnBuyPrice = New System.Data.DataColumn("BuyPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyPrice)
            Me.columnRedeemPrice = New System.Data.DataColumn("RedeemPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemPrice)
            Me.columnValuePrice = New System.Data.DataColumn("ValuePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuePrice)
            Me.columnValuePrice12D = New System.Data.DataColumn("ValuePrice12D", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuePrice12D)
            Me.columnHWM = New System.Data.DataColumn("HWM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHWM)
            Me.columnGrossPerfFeePrice = New System.Data.DataColumn("GrossPerfFeePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossPerfFeePrice)
            Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' Passing True makes this unique constraint the table's primary key (qStockCode,
            ' ValueDate). That primary key is what lets Rows.Find in FindByqStockCodeValueDate
            ' work, and it rejects a second row with the same pair.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqStockCode, Me.columnValueDate}, true))
            ' Every column disallows DBNull, so a new row left with any column unset is rejected
            ' when it is added.
            Me.columnqStockCode.AllowDBNull = false
            ' MaxLength 50 on the two string columns makes assigning a longer string throw an
            ' ArgumentException at assignment time.
            Me.columnqStockCode.MaxLength = 50
            Me.columnValueDate.AllowDBNull = false
            Me.columnBuyPrice.AllowDBNull = false
            Me.columnRedeemPrice.AllowDBNull = false
            Me.columnValuePrice.AllowDBNull = false
            Me.columnValuePrice12D.AllowDBNull = false
            Me.columnHWM.AllowDBNull = false
            Me.columnGrossPerfFeePrice.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoUTFUnitPricesTrnRow() As BoUTFUnitPricesTrnRow
            ' Returns a detached typed row; it joins the table only after AddBoUTFUnitPricesTrnRow
            ' or Rows.Add.
            Return CType(Me.NewRow,BoUTFUnitPricesTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' NewRow, and row loading in general, call this factory so every row in the table is a
            ' BoUTFUnitPricesTrnRow.
            Return New BoUTFUnitPricesTrnRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type to use when it builds typed row arrays.
            Return GetType(BoUTFUnitPricesTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so plain RowChanged handlers see the change before typed
            ' handlers do. BoUTFUnitPricesTrnRowChangedEvent is the event's hidden backing
            ' delegate, and the check avoids building event arguments when nothing is subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.BoUTFUnitPricesTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoUTFUnitPricesTrnRowChanged(Me, New BoUTFUnitPricesTrnRowChangeEvent(CType(e.Row,BoUTFUnitPricesTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Same relay pattern as OnRowChanged. A typed handler that throws here aborts the
            ' pending change, because it runs before the change is applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.BoUTFUnitPricesTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoUTFUnitPricesTrnRowChanging(Me, New BoUTFUnitPricesTrnRowChangeEvent(CType(e.Row,BoUTFUnitPricesTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised after deletion; the row is marked Deleted, so most reads of its current
            ' values throw at this point.
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoUTFUnitPricesTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoUTFUnitPricesTrnRowDeleted(Me, New BoUTFUnitPricesTrnRowChangeEvent(CType(e.Row,BoUTFUnitPricesTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before the delete is applied, while the row values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoUTFUnitPricesTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoUTFUnitPricesTrnRowDeleting(Me, New BoUTFUnitPricesTrnRowChangeEvent(CType(e.Row,BoUTFUnitPricesTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoUTFUnitPricesTrnRow(ByVal row As BoUTFUnitPricesTrnRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted. A
            ' data adapter therefore sees no pending delete for it; use the row's Delete method
            ' when the removal must reach the database.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Matches zero to unbounded elements from the XML Schema namespace with lax
            ' validation, so an inline schema may appear or be absent.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' MinOccurs 1 and the default MaxOccurs of 1 require exactly one DataSet diffgram
            ' element, which carries the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fresh DsProUTFFo instance is created only to read its namespace and schema; no
            ' data from it is used.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoUTFUnitPricesTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already holds schemas for the same target namespace is there a
            ' possible duplicate, so the byte comparison below runs only then.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1. Each candidate schema is then
                    ' written to s2 and compared byte by byte, so an identical schema is not added
                    ' twice.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncates s2 so each candidate is written from an empty stream and
                        ' earlier bytes do not remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first because schemas of different lengths
                        ' cannot be identical, which skips the byte loop for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams while bytes match. For two 10-byte streams
                            ' that differ at index 4, bytes 0 to 3 match, the read at index 4
                            ' differs, s1.Position stops at 5, and the check below fails.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Only a full match, with s1 read to its end, counts as identical; the
                            ' set then already has this schema and is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return on a match, so both memory
                    ' streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, including when the namespace had schemas
            ' that differed. The set may then hold more than one schema for that namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_UTFGetEditnReversalViewDataTable
        Inherits System.Data.TypedTableBase(Of sp_UTFGetEditnReversalViewRow)
        
        ''' <summary>
        ''' Each private field holds a column reference that the column properties below return; the
        ''' fields stay Nothing until InitClass or InitVars assigns them.
        ''' </summary>
        Private columnqEventTrxID As System.Data.DataColumn
        
        Private columnqFundCode As System.Data.DataColumn
        
        Private columnFundPrefixMap As System.Data.DataColumn
        
        Private columnFundName As System.Data.DataColumn
        
        Private columnqStockCode As System.Data.DataColumn
        
        Private columnAgentCode As System.Data.DataColumn
        
        Private columnqTrnCode As System.Data.DataColumn
        
        Private columnUnitFaceValue As System.Data.DataColumn
        
        Private columnTranPrice As System.Data.DataColumn
        
        Private columnSCGrossProceed As System.Data.DataColumn
        
        Private columnTradeDate As System.Data.DataColumn
        
        Private columnValueDate As System.Data.DataColumn
        
        Private columnPayDate As System.Data.DataColumn
        
        Private columnUPFrCharRate As System.Data.DataColumn
        
        Private columnUPFrCharAmt As System.Data.DataColumn
        
        Private columnCpgUpFrAmt As System.Data.DataColumn
        
        Private columnOtherFee As System.Data.DataColumn
        
        Private columnBaseCommRate As System.Data.DataColumn
        
        Private columnBaseCommAmt As System.Data.DataColumn
        
        Private columnCpgCommAmt As System.Data.DataColumn
        
        Private columnVAT As System.Data.DataColumn
        
        Private columnTranExpenses As System.Data.DataColumn
        
        Private columnSCNetProceed As System.Data.DataColumn
        
        Private columnqCPCode As System.Data.DataColumn
        
        Private columnqBankAccNo As System.Data.DataColumn
        
        Private columnContractNote As System.Data.DataColumn
        
        Private columnRemarks As System.Data.DataColumn
        
        Private columnServiceFee As System.Data.DataColumn
        
        Private columnTrnDesc As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is fixed here; code that looks this table up in a DataSet by name
            ' depends on it.
            Me.TableName = "sp_UTFGetEditnReversalView"
            ' InitClass runs between BeginInit and EndInit, so the table is in its initializing
            ' state while its columns and settings are added.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Copies only table-level settings from an existing table; no columns or rows are
            ' copied. table.DataSet is dereferenced below, so a table with no DataSet makes this
            ' constructor throw a NullReferenceException.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's values. A table that takes them from its DataSet keeps doing so instead of
            ' pinning a copy.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table from serialized data but cannot set this
            ' class's private column fields. InitVars is called next, and without it every column
            ' property would return Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached column reference instead of looking the column
        ''' up by name on every call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundPrefixMapColumn() As System.Data.DataColumn
            Get
                Return Me.columnFundPrefixMap
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgentCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnAgentCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As System.Data.DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPriceColumn() As System.Data.DataColumn
            Get
                Return Me.columnTranPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCGrossProceedColumn() As System.Data.DataColumn
            Get
                Return Me.columnSCGrossProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPFrCharRateColumn() As System.Data.DataColumn
            Get
                Return Me.columnUPFrCharRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPFrCharAmtColumn() As System.Data.DataColumn
            Get
                ' Like the other column properties, this returns the reference set during
                ' construction, so it only reflects a column renamed later if InitVars runs again.
                Return Me.columnUPFrCharAmt
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
