' Defines two typed tables nested in the DsProUTFFo DataSet. The first,
' sp_UTFGetStockPriceDataTable, keys rows by qStockCode and holds fourteen further date and price
' columns, most in pairs where the second carries a "Last" prefix. Its column fields are created
' by InitClass and re-bound by name through InitVars after cloning. Its row events are re-raised
' as typed events after the base DataTable handling runs. GetTypedTableSchema supplies an XML
' schema type for serialization and adds the DataSet's schema to the caller's schema set unless a
' byte-identical copy is already there. The second table, BoUTFUnitPricesTrnDataTable, exposes ten
' columns, including KeyInBy and KeyInDate, through read-only properties plus a row count and an
' index-based typed accessor.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Imports Microsoft.VisualBasic

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class sp_UTFGetStockPriceDataTable
        Inherits TypedTableBase(Of sp_UTFGetStockPriceRow)
        
        ''' <summary>
        ''' The Changing event is raised from OnRowChanging before the change applies, and Changed
        ''' from OnRowChanged after it. Both carry the typed row and the DataRowAction passed in by
        ''' the base table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetStockPriceRowChanging As sp_UTFGetStockPriceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetStockPriceRowChanged As sp_UTFGetStockPriceRowChangeEventHandler
        
        ''' <summary>
        ''' The Deleting and Deleted events follow the same pattern through OnRowDeleting and
        ''' OnRowDeleted. Handlers see the typed row that is being deleted or has just been deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetStockPriceRowDeleting As sp_UTFGetStockPriceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetStockPriceRowDeleted As sp_UTFGetStockPriceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_UTFGetStockPriceRow(ByVal row As sp_UTFGetStockPriceRow)
            ' The row must come from this table's NewRow and must not be attached elsewhere, or
            ' Rows.Add throws. A qStockCode already present breaks the unique key and throws a
            ' ConstraintException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_UTFGetStockPriceRow(ByVal qStockCode As String, ByVal ValueDate As Date, ByVal LastValueDate As Date, ByVal BuyPrice As Double, ByVal LastBuyPrice As Double, ByVal RedeemPrice As Double, ByVal LastRedeemPrice As Double, ByVal ValuePrice As Double, ByVal LastValuePrice As Double, ByVal ValuePrice12D As Double, ByVal LastValuePrice12D As Double, ByVal HWM As Double, ByVal LastHWM As Double, ByVal GrossPerfFeePrice As Double, ByVal LastGrossPerfFeePrice As Double) As sp_UTFGetStockPriceRow
            ' The typed row comes from NewRow, which goes through NewRowFromBuilder, so the cast
            ' always matches. The row stays detached until the Rows.Add call below.
            Dim rowsp_UTFGetStockPriceRow As sp_UTFGetStockPriceRow = CType(Me.NewRow,sp_UTFGetStockPriceRow)
            ' Array positions must match the column order in InitClass: qStockCode first, then
            ' ValueDate, LastValueDate, BuyPrice and so on. Reordering either list silently puts
            ' values into the wrong columns, or raises a type error where Date and Double columns
            ' meet.
            Dim columnValuesArray() As Object = New Object() {qStockCode, ValueDate, LastValueDate, BuyPrice, LastBuyPrice, RedeemPrice, LastRedeemPrice, ValuePrice, LastValuePrice, ValuePrice12D, LastValuePrice12D, HWM, LastHWM, GrossPerfFeePrice, LastGrossPerfFeePrice}
            ' The ReadOnly columns can be filled here only because the row is still detached.
            ' ADO.NET rejects changes to read-only columns once a row belongs to the table, so
            ' this assignment has to come before Rows.Add.
            rowsp_UTFGetStockPriceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_UTFGetStockPriceRow)
            Return rowsp_UTFGetStockPriceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCode(ByVal qStockCode As String) As sp_UTFGetStockPriceRow
            ' Rows.Find searches the primary key that the UniqueConstraint in InitClass declares
            ' over qStockCode. It returns Nothing when no row has that code.
            Return CType(Me.Rows.Find(New Object() {qStockCode}),sp_UTFGetStockPriceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the copy through CreateInstance and then copies the schema but
            ' not the data. InitVars then points this table's column fields at the clone's own
            ' columns, so typed accessors on the clone do not reach the source table's columns.
            Dim cln As sp_UTFGetStockPriceDataTable = CType(MyBase.Clone,sp_UTFGetStockPriceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base Clone uses this override so that the copy has the typed class rather than a
            ' plain DataTable.
            Return New sp_UTFGetStockPriceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so each string here must equal the name used in
            ' InitClass. A mismatch leaves the field as Nothing without any error.
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnLastValueDate = MyBase.Columns("LastValueDate")
            Me.columnBuyPrice = MyBase.Columns("BuyPrice")
            Me.columnLastBuyPrice = MyBase.Columns("LastBuyPrice")
            Me.columnRedeemPrice = MyBase.Columns("RedeemPrice")
            Me.columnLastRedeemPrice = MyBase.Columns("LastRedeemPrice")
            Me.columnValuePrice = MyBase.Columns("ValuePrice")
            Me.columnLastValuePrice = MyBase.Columns("LastValuePrice")
            Me.columnValuePrice12D = MyBase.Columns("ValuePrice12D")
            Me.columnLastValuePrice12D = MyBase.Columns("LastValuePrice12D")
            Me.columnHWM = MyBase.Columns("HWM")
            Me.columnLastHWM = MyBase.Columns("LastHWM")
            Me.columnGrossPerfFeePrice = MyBase.Columns("GrossPerfFeePrice")
            Me.columnLastGrossPerfFeePrice = MyBase.Columns("LastGrossPerfFeePrice")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created and added in turn, and this order fixes the ItemArray
            ' positions that Addsp_UTFGetStockPriceRow relies on. Every column uses
            ' MappingType.Element, so it is written as an XML child element.
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnLastValueDate = New DataColumn("LastValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastValueDate)
            Me.columnBuyPrice = New DataColumn("BuyPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyPrice)
            Me.columnLastBuyPrice = New DataColumn("LastBuyPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastBuyPrice)
            Me.columnRedeemPrice = New DataColumn("RedeemPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemPrice)
            Me.columnLastRedeemPrice = New DataColumn("LastRedeemPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastRedeemPrice)
            Me.columnValuePrice = New DataColumn("ValuePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuePrice)
            Me.columnLastValuePrice = New DataColumn("LastValuePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastValuePrice)
            Me.columnValuePrice12D = New DataColumn("ValuePrice12D", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuePrice12D)
            Me.columnLastValuePrice12D = New DataColumn("LastValuePrice12D", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastValuePrice12D)
            Me.columnHWM = New DataColumn("HWM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHWM)
            Me.columnLastHWM = New DataColumn("LastHWM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastHWM)
            Me.columnGrossPerfFeePrice = New DataColumn("GrossPerfFeePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossPerfFeePrice)
            Me.columnLastGrossPerfFeePrice = New DataColumn("LastGrossPerfFeePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastGrossPerfFeePrice)
            ' The final True argument makes this constraint the table's primary key, which is what
            ' lets Rows.Find in FindByqStockCode work. It also rejects duplicate stock codes on
            ' add.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode}, true))
            ' qStockCode may not be null and must be unique, and string values longer than 50
            ' characters are rejected when assigned.
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.Unique = true
            Me.columnqStockCode.MaxLength = 50
            ' From here on every non-key column is read-only. Values can be supplied while a row
            ' is detached, as Addsp_UTFGetStockPriceRow does, but not edited after the row is in
            ' the table.
            Me.columnValueDate.ReadOnly = true
            Me.columnLastValueDate.ReadOnly = true
            Me.columnBuyPrice.ReadOnly = true
            Me.columnLastBuyPrice.ReadOnly = true
            Me.columnRedeemPrice.ReadOnly = true
            Me.columnLastRedeemPrice.ReadOnly = true
            Me.columnValuePrice.ReadOnly = true
            Me.columnLastValuePrice.ReadOnly = true
            Me.columnValuePrice12D.ReadOnly = true
            Me.columnLastValuePrice12D.ReadOnly = true
            Me.columnHWM.ReadOnly = true
            Me.columnLastHWM.ReadOnly = true
            Me.columnGrossPerfFeePrice.ReadOnly = true
            Me.columnLastGrossPerfFeePrice.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_UTFGetStockPriceRow() As sp_UTFGetStockPriceRow
            ' Returns a detached row that has the table's schema and the column defaults. It is
            ' not part of Rows until passed to Addsp_UTFGetStockPriceRow.
            Return CType(Me.NewRow,sp_UTFGetStockPriceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this override, so every row this table creates is a
            ' sp_UTFGetStockPriceRow, and the CType casts in the accessors and event raisers hold.
            Return New sp_UTFGetStockPriceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' DataTable uses this type when it allocates row arrays, so those arrays hold typed
            ' rows.
            Return GetType(sp_UTFGetStockPriceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so any base DataTable handling for the change happens
            ' before typed subscribers run. The typed event is raised only when its backing
            ' delegate field has at least one handler.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_UTFGetStockPriceRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetStockPriceRowChanged(Me, New sp_UTFGetStockPriceRowChangeEvent(CType(e.Row,sp_UTFGetStockPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs before the typed Changing event. Both run before the change is
            ' committed, and an exception from a handler propagates out of the add or edit call.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_UTFGetStockPriceRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetStockPriceRowChanging(Me, New sp_UTFGetStockPriceRowChangeEvent(CType(e.Row,sp_UTFGetStockPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' The Deleted event fires after the base handler; the row is then in the Deleted
            ' state, so reading its current values throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_UTFGetStockPriceRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetStockPriceRowDeleted(Me, New sp_UTFGetStockPriceRowChangeEvent(CType(e.Row,sp_UTFGetStockPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' The Deleting event fires while the row still holds its current values, after the
            ' base handler has run.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_UTFGetStockPriceRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetStockPriceRowDeleting(Me, New sp_UTFGetStockPriceRowChangeEvent(CType(e.Row,sp_UTFGetStockPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_UTFGetStockPriceRow(ByVal row As sp_UTFGetStockPriceRow)
            ' Rows.Remove deletes the row and accepts the change at once. The row leaves the table
            ' completely, and no pending deletion remains for a later adapter update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type that XML serialization uses for this table. The type's
            ' content is a sequence of two wildcards plus two fixed attributes.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' The first wildcard admits any number (zero or more) of XML Schema elements, such as
            ' an inline schema. Lax processing validates them only when a matching schema is
            ' known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' is the element that carries the row data with its change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' Fixed attributes record the DataSet's namespace and the table type name, tying the
            ' serialized form to this typed table.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_UTFGetStockPriceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' A schema for the same target namespace may already be in the set. In that case the
            ' serialized forms are compared so that the same schema is not added twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each candidate schema is then
                    ' rewritten into s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 clears the previous candidate's bytes before the next
                        ' schema is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A candidate whose serialized length differs cannot be identical, so the
                        ' byte comparison runs only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read in step from the start while their bytes
                            ' agree. The loop body is empty because ReadByte itself advances both
                            ' positions.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1's position has reached its end, the candidate is treated as
                            ' the same schema. The type is then returned without adding dsSchema
                            ' to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit from the Try,
                    ' including the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This point is reached when the set has no schema for the namespace, or when no
            ' existing one matched. In both cases the DataSet schema is added before the type is
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoUTFUnitPricesTrnDataTable
        Inherits TypedTableBase(Of BoUTFUnitPricesTrnRow)
        
        ''' <summary>
        ''' Each field holds one column of this table and is returned by the matching Column
        ''' property. The fields are bound when the table is built or deserialized, and until then
        ''' they are Nothing.
        ''' </summary>
        Private columnqStockCode As DataColumn
        
        Private columnValueDate As DataColumn
        
        Private columnBuyPrice As DataColumn
        
        Private columnRedeemPrice As DataColumn
        
        Private columnValuePrice As DataColumn
        
        Private columnValuePrice12D As DataColumn
        
        Private columnHWM As DataColumn
        
        Private columnGrossPerfFeePrice As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns are built. BeginInit and EndInit bracket
            ' InitClass so that the column and constraint setup is applied as one initialization.
            Me.TableName = "BoUTFUnitPricesTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            ' The table name is always copied from the source table. The settings below are copied
            ' only where the source table overrides its DataSet, so other settings stay with this
            ' table's defaults. The source table must belong to a DataSet, because its DataSet
            ' properties are read.
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names rather than by reference, so equal
            ' cultures held in different objects count as the same.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally. Columns and rows are not
            ' copied by this constructor.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base deserialization constructor restores the schema and the data. InitVars then
            ' re-binds the column fields to the restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyPriceColumn() As DataColumn
            Get
                Return Me.columnBuyPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedeemPriceColumn() As DataColumn
            Get
                Return Me.columnRedeemPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValuePriceColumn() As DataColumn
            Get
                Return Me.columnValuePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValuePrice12DColumn() As DataColumn
            Get
                Return Me.columnValuePrice12D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HWMColumn() As DataColumn
            Get
                Return Me.columnHWM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrossPerfFeePriceColumn() As DataColumn
            Get
                Return Me.columnGrossPerfFeePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides Count from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The count includes rows in the Deleted state, because these stay in Rows until
                ' their changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoUTFUnitPricesTrnRow
            Get
                ' Rows are addressed by their position in Rows, and an index outside 0 to Count
                ' minus 1 throws from the collection. The cast holds because the table creates
                ' typed rows.
                Return CType(Me.Rows(index),BoUTFUnitPricesTrnRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
