' Defines two nested tables of the typed DataSet DsProGenBo. For v_LorvoVexPositionTrnDataTable it
' supplies the XML schema hook. For pvLorvoVexPositionTrnGetTrnMstExtDataTable it supplies
' constructors and column accessors. GetTypedTableSchema builds a complex type whose content is
' any XSD element followed by a diffgram element, and adds the dataset's own schema to the
' caller's XmlSchemaSet only when no byte-identical copy is already there. The second table can be
' built empty, copied from the settings of an untyped DataTable, or restored by serialization, and
' each path ends in a different initialization call. Option Strict Off allows implicit narrowing
' and late binding here, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On


Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_LorvoVexPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexPositionTrnRow)
        
        ''' <summary>
        ''' Returns the XML schema type that stands for this table and, as a side effect, may add
        ''' the whole dataset schema to xs. The type says nothing about individual columns. It only
        ''' accepts any XSD content and then a diffgram block, and it pins two attributes that name
        ''' the dataset namespace and this table's type name. The dataset schema is compared in
        ''' serialized form against every schema xs already holds for the same target namespace. An
        ''' exact match returns the type early, so xs never receives a duplicate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type returned to the caller. Its particle and attributes are filled in
            ' below, and the same instance is returned on both exit paths.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            ' Ordered content: the XSD wildcard must come before the diffgram wildcard.
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A fresh dataset instance exists only so that its Namespace and serializable schema
            ' can be read. It is not stored or returned.
            Dim ds As DsProGenBo = New DsProGenBo
            ' First wildcard: any element from the XML Schema namespace, so an inline schema can
            ' precede the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 makes the inline schema optional.
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how System.Xml.Schema represents an unbounded MaxOccurs, so any
            ' number of schema elements is allowed.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only when a matching declaration is
            ' available, and otherwise accepts them unchecked.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: the diffgram payload that carries the table's rows.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram required, unlike the optional schema wildcard above.
            ' MaxOccurs is left at its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            ' The fixed "namespace" attribute ties the type to the dataset's Namespace value as it
            ' is at call time.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            ' The fixed "tableTypeName" attribute records the typed table class name as a literal,
            ' so renaming the class without changing this string leaves them out of step.
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "v_LorvoVexPositionTrnDataTable"
            type.Attributes.Add(attribute2)
            ' Attach the sequence only after both wildcards have been added, because the order of
            ' Items is the element order in the schema.
            type.Particle = sequence
            ' The dataset's own schema, which holds the real table and column declarations that
            ' the wildcard type refers to.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already has schemas for this target namespace is a duplicate check
            ' needed. Otherwise execution falls straight through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the serialized dataset schema, written once. s2 is reused as a buffer
                ' for each candidate already in xs.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serialize once outside the loop, because every candidate is compared against
                    ' these same bytes.
                    dsSchema.Write(s1)
                    ' Only schemas registered under the same target namespace are candidates.
                    ' Schemas in other namespaces are never compared.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncate s2 before each write. Without this, earlier candidates' bytes
                        ' would remain and every length comparison after the first would be wrong.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Length is a cheap first filter: schemas of different serialized size
                        ' cannot be identical, so the byte loop is skipped.
                        If (s1.Length = s2.Length) Then
                            ' Rewind both streams, because writing left each positioned at its
                            ' end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams one byte at a time while the bytes agree. The
                            ' body is empty because ReadByte does the stepping. For two 1,200-byte
                            ' streams that first differ at the 40th byte, the loop stops with
                            ' s1.Position at 40, so the check below fails and the next candidate
                            ' is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so xs already holds
                            ' this schema and the type is returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers on every exit, including the early
                    ' Return inside the loop and any exception raised by Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace, or none of its schemas matched byte
            ' for byte. Either way the dataset schema is registered so the returned type's
            ' references resolve.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionTrnGetTrnMstExtRow)
        
        ''' <summary>
        ''' Parameterless constructor for a standalone empty table. DebuggerNonUserCode makes the
        ''' debugger step over this generated member, as it does for every member below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before initialization so that the table already carries its
            ' name when the column setup runs.
            Me.TableName = "pvLorvoVexPositionTrnGetTrnMstExt"
            ' BeginInit and EndInit bracket InitClass so that DataTable initialization is treated
            ' as one batch and completed by EndInit.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings, not columns or rows, from an existing DataTable into a new
        ''' typed instance. The source table must belong to a DataSet, because table.DataSet is read
        ''' without a Nothing check and a detached table throws NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The name is always copied, so the typed table takes the source's name rather than
            ' the default used by the parameterless constructor.
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source overrides its dataset. A value equal to
            ' the dataset's is left unset here, so it keeps following the owning dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives culture names. For example, a
            ' table in fr-FR inside an en-US dataset gets fr-FR, while a table also in en-US is
            ' left alone.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when the source table differs
            ' from its dataset.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the dataset holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base restores the table's state from info and context,
        ''' which is why InitClass is not called here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' InitVars runs only after the base constructor has rebuilt the table, so it works on
            ' the restored state instead of creating columns.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property below returns the DataColumn object held in a private field, not a
        ''' cell value. The field stays Nothing until it has been assigned, so reading a property
        ''' too early yields Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
            Get
                ' Pass the returned object to a row's indexer to read or write this column's value
                ' for that row.
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        ''' <summary>
        ''' Like every accessor here, it is read-only: callers can change the column's settings
        ''' through the object, but they cannot swap the column itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the same instance on every call, so it can be cached or compared by
                ' reference to a column taken from the Columns collection.
                Return Me.columnqTrnCode
            End Get
        End Property
        
        ''' <summary>
        ''' The column object exposes schema details such as DataType and AllowDBNull that callers
        ''' can check before they convert values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        ''' <summary>
        ''' Backs the Remarks value of each row. Rows store DBNull here when no value was set,
        ''' unless the column forbids nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        ''' <summary>
        ''' The returned column's ColumnName is the text to use in DataTable.Select filters or
        ''' DataView sorts on this field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleID
            End Get
        End Property
        
        ''' <summary>
        ''' Returned unchanged from its field. No lookup by name happens, so a rename in the schema
        ''' does not break callers of this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleGroup
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only accessor for one column object. Indexing a row with it avoids the string
        ''' lookup that an indexer by column name would need.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qVoucherIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqVoucherID
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object. Whether values in it must be unique is a column or constraint
        ''' setting, not something this accessor enforces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MasterBuyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterBuyID
            End Get
        End Property
        
        ''' <summary>
        ''' The property has no setter. Assigning a different column to this slot can only be done
        ''' inside the class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTranMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTranMethod
            End Get
        End Property
        
        ''' <summary>
        ''' The column object is returned even when the table has no rows, so it can be used to
        ''' build filters before any data is loaded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' Code that needs this column's type should read DataType from the returned object and not
        ''' assume it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCDSAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCDSAcc
            End Get
        End Property
        
        ''' <summary>
        ''' The first of several date-named columns. Their values are read through rows, and nulls
        ''' surface as DBNull rather than as a default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                ' Handing back the DataColumn lets callers attach expressions or default values
                ' without touching the field directly.
                Return Me.columnTradeDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
            Get
                ' Accessor for one date-named column. Compare these values through rows, because
                ' the DataColumn itself carries only schema.
                Return Me.columnValueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
            Get
                ' Accessor for one date-named column. Reading a row's value here returns DBNull
                ' when the row has none and the column allows nulls.
                Return Me.columnPayDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the column object for this field, with the same semantics as the other
                ' date-named accessors.
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the column object. Callers can set its DefaultValue so that new rows get
                ' a value without an explicit assignment.
                Return Me.columnAccDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RevDateColumn() As Global.System.Data.DataColumn
            Get
                ' The last of the date-named accessors. Unlike the constructors, it does no work
                ' of its own beyond returning the field.
                Return Me.columnRevDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
            Get
                ' Column accessor. Changing the returned column's settings affects every row of
                ' this table, because one column object is shared by all of them.
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the shared column object for this field, not a per-row copy.
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
            Get
                ' The column object returned here is also the key for reading the proposed or
                ' original version of a row's value during edits.
                Return Me.columnTranPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fTranRefPriceColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the column object. Reading the stored value for a row goes through the
                ' row, never through this property.
                Return Me.columnfTranRefPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only column accessor for one priced field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object for this field. Numeric handling depends on the column's
        ''' DataType, which this property does not change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSYTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSYTM
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object. Aggregate expressions such as Compute sums refer to it by
        ''' ColumnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSProfit
            End Get
        End Property
        
        ''' <summary>
        ''' Column accessor. The returned object can feed DataTable.Compute, which takes the column
        ''' name inside an expression string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSSettledValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSSettledValue
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object for this field, unchanged from its private field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor only: it neither formats nor validates the values that rows store in this
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the shared column object. It is the same instance that appears in the table's
        ''' Columns collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentEntityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentEntity
            End Get
        End Property
        
        ''' <summary>
        ''' The returned column can be used as a sort key in a DataView built over this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object for this field. Reads and writes of row values go through the
        ''' typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContractNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContractNote
            End Get
        End Property
        
        ''' <summary>
        ''' Column accessor for a rate field. The column carries no conversion logic, so any
        ''' arithmetic on it happens in the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchgRateSF
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object for this field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranYTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranYTM
            End Get
        End Property
        
        ''' <summary>
        ''' Column accessor. It always returns the field's current reference, Nothing if the field
        ''' is unassigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the shared column object, so changes to its properties apply to every row at
        ''' once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummFVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCummFV
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object for this field. Accessors for the related names that follow
        ''' work the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only column accessor, matching the one above in form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object for this field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCummCost
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object. Compute can total this column by name across rows selected
        ''' with a filter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCGrossProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCGrossProceed
            End Get
        End Property
        
        ''' <summary>
        ''' Column accessor, returned without any lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranSCControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranSCControl
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the shared column object for this field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccSCControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccSCControl
            End Get
        End Property
        
        ''' <summary>
        ''' Column accessor. Row values read through it are boxed objects until the typed row
        ''' converts them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCNetProceed
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object for this field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccSCNetProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccSCNetProceed
            End Get
        End Property
        
        ''' <summary>
        ''' From here the accessors come in pairs of Tran and Acc names. Each one returns its own
        ''' field and shares no state with its partner.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranProceed
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object. It is independent of the Tran accessor above even though the
        ''' names pair up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccProceed
            End Get
        End Property
        
        ''' <summary>
        ''' Column accessor for this field, returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranBuyCapitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranBuyCapital
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the shared column object for this field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccCapitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccCapital
            End Get
        End Property
        
        ''' <summary>
        ''' Column accessor. Callers that total values across rows should go through Compute or loop
        ''' over the rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranIncome
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object for this field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccTIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccTI
            End Get
        End Property
        
        ''' <summary>
        ''' Column accessor, read-only like all of the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranGains
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object for this field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccGainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccGain
            End Get
        End Property
        
        ''' <summary>
        ''' Column accessor for this field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranAmortAccre
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object. Its partner above is a separate column with its own settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccAmortAccre
            End Get
        End Property
        
        ''' <summary>
        ''' Column accessor for this field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPreAcqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranPreAcq
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the shared column object for this field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccPreAcqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccPreAcq
            End Get
        End Property
        
        ''' <summary>
        ''' Column accessor. Values are read per row, and this property only identifies which column
        ''' to read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranExpenses
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object for this field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccExpenses
            End Get
        End Property
        
        ''' <summary>
        ''' Column accessor for this field, returned without any lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranFXGnLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranFXGnL
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object. It is the last of the paired Tran and Acc accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccFXGnLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccFXGnL
            End Get
        End Property
        
        ''' <summary>
        ''' Last column accessor in the table. It returns the field's DataColumn, and reading each
        ''' row's value through it yields DBNull where no value was stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarriedDealColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarriedDeal
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
