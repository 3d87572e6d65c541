' Defines strongly typed DataTables nested in the DsProCshFo dataset: one holds a bank total per
' fund, trial-balance date and GL code, and FoCshFundViewDataTable holds stock and
' cash-transaction fields. A table's constructor builds its columns in InitClass, while InitVars
' only rebinds the private column fields by name after cloning or deserialization, so both must
' agree on column names. Rows are produced through NewRowFromBuilder as typed rows, which lets the
' add, find, indexer and event members cast DataRow values to the typed row class. Row change and
' delete notifications are passed to base handling first and then re-raised as typed events.
' GetTypedTableSchema supplies the XML schema type used when the table is serialized and registers
' the dataset's own schema in the caller's schema set unless a matching one is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CapitalService
Partial Public Class DsProCshFo
    Inherits System.Data.DataSet
    
    Partial Public Class sp_GetTBBankAmountForAutoCapBetweenFundDataTable
        Inherits System.Data.TypedTableBase(Of sp_GetTBBankAmountForAutoCapBetweenFundRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base handler, before the row is marked deleted;
        ''' handlers get the typed row and its DataRowAction, and an exception thrown here stops the
        ''' delete.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetTBBankAmountForAutoCapBetweenFundRowDeleting As sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row has been marked deleted, so handlers should not
        ''' expect to read its current values any more.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetTBBankAmountForAutoCapBetweenFundRowDeleted As sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was made by this table's NewRow or
        ''' Newsp_GetTBBankAmountForAutoCapBetweenFundRow and filled by the caller; a row already in
        ''' another table is rejected, and a row repeating an existing qFundCode, TBDate and GLCode
        ''' triple fails the unique constraint.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GetTBBankAmountForAutoCapBetweenFundRow(ByVal row As sp_GetTBBankAmountForAutoCapBetweenFundRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call, returning it so the caller can keep a
        ''' reference; the parameters are in the same order as the columns are created in InitClass,
        ''' which is what lets them be copied as one ItemArray.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GetTBBankAmountForAutoCapBetweenFundRow( _
                    ByVal qFundCode As String,  _
                    ByVal FundPrefix As String,  _
                    ByVal FG1 As String,  _
                    ByVal TBDate As Date,  _
                    ByVal GLCode As String,  _
                    ByVal ShortGL As String,  _
                    ByVal BankTotal As Decimal,  _
                    ByVal FundCurrency As String,  _
                    ByVal PaymentEntityLoc As String,  _
                    ByVal qCurrencyCode As String,  _
                    ByVal UPMultiClassType As Short) As sp_GetTBBankAmountForAutoCapBetweenFundRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds; the
            ' row is detached until the Add below.
            Dim rowsp_GetTBBankAmountForAutoCapBetweenFundRow As sp_GetTBBankAmountForAutoCapBetweenFundRow = CType(Me.NewRow,sp_GetTBBankAmountForAutoCapBetweenFundRow)
            ' Position in this array is column index: qFundCode goes to column 0 and
            ' UPMultiClassType to column 10, so reordering the parameters or the columns silently
            ' writes values into the wrong columns or causes a type conversion error.
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundPrefix, FG1, TBDate, GLCode, ShortGL, BankTotal, FundCurrency, PaymentEntityLoc, qCurrencyCode, UPMultiClassType}
            ' Assigned while the row is still detached, which is why the read-only BankTotal
            ' column can be given a value here; strings longer than a column's MaxLength are
            ' rejected at this point.
            rowsp_GetTBBankAmountForAutoCapBetweenFundRow.ItemArray = columnValuesArray
            ' Adding fires the Changing and Changed events with action Add and checks the null and
            ' unique rules, so a duplicate key throws here and the row is not returned.
            Me.Rows.Add(rowsp_GetTBBankAmountForAutoCapBetweenFundRow)
            Return rowsp_GetTBBankAmountForAutoCapBetweenFundRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key set up by the unique constraint in InitClass, so the
        ''' key values must be given in the order qFundCode, TBDate, GLCode; when no row matches,
        ''' Find returns Nothing and so does this function.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCodeTBDateGLCode(ByVal qFundCode As String, ByVal TBDate As Date, ByVal GLCode As String) As sp_GetTBBankAmountForAutoCapBetweenFundRow
            Return CType(Me.Rows.Find(New Object() {qFundCode, TBDate, GLCode}),sp_GetTBBankAmountForAutoCapBetweenFundRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base clone copies the schema into a new instance made by CreateInstance, but the
            ' typed column fields of that instance are still empty; InitVars binds them to the
            ' cloned columns so the clone's typed members work.
            Dim cln As sp_GetTBBankAmountForAutoCapBetweenFundDataTable = CType(MyBase.Clone,sp_GetTBBankAmountForAutoCapBetweenFundDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' Lets the base Clone and Copy create this typed class instead of a plain DataTable,
            ' so cloned tables keep producing typed rows.
            Return New sp_GetTBBankAmountForAutoCapBetweenFundDataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by name in the existing collection rather than creating them; a name
        ''' that does not match one used in InitClass leaves that field Nothing, and the typed
        ''' members that read it then fail.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundPrefix = MyBase.Columns("FundPrefix")
            Me.columnFG1 = MyBase.Columns("FG1")
            Me.columnTBDate = MyBase.Columns("TBDate")
            Me.columnGLCode = MyBase.Columns("GLCode")
            Me.columnShortGL = MyBase.Columns("ShortGL")
            Me.columnBankTotal = MyBase.Columns("BankTotal")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnPaymentEntityLoc = MyBase.Columns("PaymentEntityLoc")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnUPMultiClassType = MyBase.Columns("UPMultiClassType")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in the order that defines each ItemArray position, then adds the key
        ''' constraint and the per-column null and length rules.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundPrefix = New System.Data.DataColumn("FundPrefix", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPrefix)
            Me.columnFG1 = New System.Data.DataColumn("FG1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFG1)
            Me.columnTBDate = New System.Data.DataColumn("TBDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBDate)
            Me.columnGLCode = New System.Data.DataColumn("GLCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLCode)
            Me.columnShortGL = New System.Data.DataColumn("ShortGL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortGL)
            Me.columnBankTotal = New System.Data.DataColumn("BankTotal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankTotal)
            Me.columnFundCurrency = New System.Data.DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnPaymentEntityLoc = New System.Data.DataColumn("PaymentEntityLoc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntityLoc)
            Me.columnqCurrencyCode = New System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnUPMultiClassType = New System.Data.DataColumn("UPMultiClassType", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPMultiClassType)
            ' The last argument makes this constraint the table's primary key, which makes Find
            ' work and rejects a second row with the same triple, e.g. two rows for fund A on the
            ' same date with GL 1000, even when every other column differs.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqFundCode, Me.columnTBDate, Me.columnGLCode}, true))
            ' AllowDBNull is set False on every column except BankTotal, so BankTotal is the only
            ' column a row may leave as DBNull when it is added.
            Me.columnqFundCode.AllowDBNull = false
            ' MaxLength limits stored string length: 15 characters here, 20 for FG1 and
            ' PaymentEntityLoc, 30 for GLCode, 6 for ShortGL and 3 for the two currency codes; a
            ' longer value throws when set rather than being cut short.
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundPrefix.AllowDBNull = false
            Me.columnFundPrefix.MaxLength = 15
            Me.columnFG1.AllowDBNull = false
            Me.columnFG1.MaxLength = 20
            Me.columnTBDate.AllowDBNull = false
            Me.columnGLCode.AllowDBNull = false
            Me.columnGLCode.MaxLength = 30
            Me.columnShortGL.AllowDBNull = false
            Me.columnShortGL.MaxLength = 6
            ' BankTotal can be set only while the row is detached, as the value-list Add overload
            ' does; once the row is in the table, writing it throws ReadOnlyException.
            Me.columnBankTotal.ReadOnly = true
            Me.columnFundCurrency.AllowDBNull = false
            Me.columnFundCurrency.MaxLength = 3
            Me.columnPaymentEntityLoc.AllowDBNull = false
            Me.columnPaymentEntityLoc.MaxLength = 20
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnUPMultiClassType.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row holding the column defaults; the caller must fill every
        ''' non-nullable column before passing it to the single-row Add overload, or adding it
        ''' throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetTBBankAmountForAutoCapBetweenFundRow() As sp_GetTBBankAmountForAutoCapBetweenFundRow
            Return CType(Me.NewRow,sp_GetTBBankAmountForAutoCapBetweenFundRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Base NewRow calls this to make each row, so every row created by this table is of
            ' the typed row class that the casts elsewhere expect.
            Return New sp_GetTBBankAmountForAutoCapBetweenFundRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds, so row arrays it builds use the typed
            ' class.
            Return GetType(sp_GetTBBankAmountForAutoCapBetweenFundRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Base handling runs first so plain RowChanged subscribers see the change before the
            ' typed event; e.Action tells handlers whether the row was added, changed, committed
            ' or rolled back.
            MyBase.OnRowChanged(e)
            RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowChanged(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before the change is applied; an exception thrown by a handler stops the
            ' change and leaves the row as it was.
            MyBase.OnRowChanging(e)
            RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowChanging(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Base handling first, then the typed Deleted event declared above is raised with the
            ' same row and action.
            MyBase.OnRowDeleted(e)
            RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowDeleted(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Base handling first, then the typed Deleting event; a handler that throws here stops
            ' the delete.
            MyBase.OnRowDeleting(e)
            RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowDeleting(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetTBBankAmountForAutoCapBetweenFundRow(ByVal row As sp_GetTBBankAmountForAutoCapBetweenFundRow)
            ' Rows.Remove takes the row out of the table at once instead of only marking it
            ' Deleted, so no deleted row is left for a later save to act on.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Called for XML serialization; returns a complex type whose content is any XML Schema
        ''' element followed by a diffgram element, and makes sure the dataset's own schema is in
        ''' the given set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its Namespace and serializable
            ' schema; no data from it is used.
            Dim ds As DsProCshFo = New DsProCshFo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the XML Schema element appear any
            ' number of times, including not at all.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element,
            ' which carries the table's rows.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values carry the dataset namespace and the typed table name, so the
            ' serialized form names which table type it belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GetTBBankAmountForAutoCapBetweenFundDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas already registered under the dataset's target namespace are compared with
            ' the dataset schema by serializing both into memory streams.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears bytes left from the previous candidate, so each
                        ' comparison sees only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot match, so the byte loop
                        ' runs only for equal lengths.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read one byte at a time in step until the end of s1
                            ' or the first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Ending at the end of s1 counts as a match, so the type is returned
                            ' without adding the dataset schema a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is not registered yet or no registered schema matched, so
            ' the schema that the complex type refers to is added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoCshFundViewDataTable
        Inherits System.Data.TypedTableBase(Of FoCshFundViewRow)
        
        ''' <summary>
        ''' Each field holds a column object set by InitClass in the public constructor or by
        ''' InitVars after deserialization; the matching column property returns it, or Nothing
        ''' until one of those has run.
        ''' </summary>
        Private columnqStockCode As System.Data.DataColumn
        
        Private columnStockName As System.Data.DataColumn
        
        Private columnqAssetClass As System.Data.DataColumn
        
        Private columnqKLSESector As System.Data.DataColumn
        
        Private columnFaceValue As System.Data.DataColumn
        
        Private columnCost As System.Data.DataColumn
        
        Private columnExchgRateSF As System.Data.DataColumn
        
        Private columnMaturityDate As System.Data.DataColumn
        
        Private columnRate As System.Data.DataColumn
        
        Private columnTradeDate As System.Data.DataColumn
        
        Private columnqCshTrnID As System.Data.DataColumn
        
        Private columnqIntSector As System.Data.DataColumn
        
        Private columnStockCurrency As System.Data.DataColumn
        
        Private columnSectorName As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before the columns are built, and BeginInit/EndInit wrap InitClass
            ' so the column and constraint setup is applied as one initialization.
            MyBase.New
            Me.TableName = "FoCshFundView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but not its columns or rows;
        ''' table.DataSet must not be Nothing, since each comparison below reads a property of it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset's value, so otherwise this table keeps its own default.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two cultures with the same name
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the serialized data, so InitVars
            ' only rebinds the fields; InitClass is not called because the columns already exist.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Gives typed access to the column object, for example for building expressions or reading
        ''' the column's settings, without looking it up by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As System.Data.DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qKLSESectorColumn() As System.Data.DataColumn
            Get
                Return Me.columnqKLSESector
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaceValueColumn() As System.Data.DataColumn
            Get
                Return Me.columnFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostColumn() As System.Data.DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateSFColumn() As System.Data.DataColumn
            Get
                Return Me.columnExchgRateSF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RateColumn() As System.Data.DataColumn
            Get
                Return Me.columnRate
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
        Public ReadOnly Property qCshTrnIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnqCshTrnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As System.Data.DataColumn
            Get
                Return Me.columnqIntSector
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SectorNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnSectorName
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count; Browsable False keeps it out of design-time property lists.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position to the typed row; an index outside 0 to Count minus
        ''' 1 throws from the underlying row collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoCshFundViewRow
            Get
                Return CType(Me.Rows(index),FoCshFundViewRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Its handler type, FoCshFundViewRowChangeEventHandler, follows the same typed-row pattern
        ''' as the first table's Deleting and Deleted events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoCshFundViewRowChanging As FoCshFundViewRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
