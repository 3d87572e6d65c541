Option Strict Off
Option Explicit On

Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexSettTranDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettTranRow)
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table when it is serialized on its own.
        ''' The result is a sequence of any inline XSD content followed by a diffgram, with the
        ''' owning dataset's schema registered in xs at most once per matching copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type starts with no particle and no attributes. Everything it describes
            ' is filled in below, and nothing is read back from xs to build it, so the contents of
            ' the schema set never change the shape of the returned type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            ' A sequence, unlike a choice or an all group, fixes the order. In a valid instance
            ' every element matched by the XSD wildcard must come before the element matched by
            ' the diffgram wildcard.
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its Namespace and serializable
            ' schema. No data from it is used.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The wildcard is fully configured before it is added. Items keeps the order of the
            ' Add calls, so this particle is the first child of the sequence.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts zero or more elements from the XSD namespace, with lax
            ' validation. This lets an inline schema precede the data without being required.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Particle occurrence limits are Decimal values, so zero is passed as New Decimal(0).
            ' A value of 0 means an instance may carry no inline schema elements at all.
            any1.MinOccurs = New Decimal(0)
            ' XmlSchemaParticle uses Decimal.MaxValue to mean unbounded. Any finite number here
            ' would instead cap how many schema elements may precede the data, and an instance
            ' with more would fail validation.
            any1.MaxOccurs = Decimal.MaxValue
            ' With Lax, an element is validated only when the set holds a declaration for it.
            ' Otherwise it is accepted unchecked, so an unknown inline schema does not make the
            ' instance invalid.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            ' Because it is added first, any1 precedes any2. Swapping the two Add calls would
            ' require the diffgram before the schema in valid instances.
            sequence.Items.Add(any1)
            ' A second, separate XmlSchemaAny object is needed because one particle can hold only
            ' one namespace and one pair of occurrence limits.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard must appear at least once, and MaxOccurs keeps its default of
            ' one. It carries the diffgram that holds the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' With MinOccurs set to one and MaxOccurs left at its default of one, exactly one
            ' diffgram element is expected. Zero or two of them fail validation.
            any2.MinOccurs = New Decimal(1)
            ' Lax again means diffgram content is checked only when a schema for that namespace is
            ' present in the set used for validation.
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            ' As the last Add, any2 is the final particle, so nothing from any namespace may
            ' follow the diffgram in a valid instance.
            sequence.Items.Add(any2)
            ' The two fixed attributes let a schema importer map this type back to the dataset
            ' namespace and to the table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' The attribute name is a literal, lower-case string. Any code that reads this type
            ' back finds it by that exact name, so changing its spelling or case breaks the
            ' lookup.
            attribute1.Name = "namespace"
            ' The value comes from the fresh instance, so it is the namespace the dataset has when
            ' constructed, not one a live instance elsewhere may have been changed to.
            attribute1.FixedValue = ds.Namespace
            ' It is added to type.Attributes rather than to the sequence. It therefore appears as
            ' an attribute of the element, not as a child element.
            type.Attributes.Add(attribute1)
            ' FixedValue on both attributes means an instance that carries either attribute with a
            ' different value fails validation against this type.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This string must match the class name. Renaming the class without changing it breaks
            ' the mapping from schema back to this table type.
            attribute2.FixedValue = "pLorvoVexSettTranDataTable"
            ' After this Add the type holds its two attributes in the order namespace, then
            ' tableTypeName.
            type.Attributes.Add(attribute2)
            ' The particle is attached before the schema set is touched, so both return paths hand
            ' back the same complete type.
            type.Particle = sequence
            ' The dataset schema is what gets registered in xs. The type built above only points
            ' at it through the namespace attribute.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for the same target namespace, they are compared with
            ' this one before adding. Repeated calls for several tables of the same dataset then
            ' need not stack copies of one schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both candidates are written to memory streams so they can be compared as
                ' serialized bytes, not as object graphs.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                ' s1 holds the serialized dataset schema and s2 holds each candidate in turn. Both
                ' are memory-backed, so their Length and Position can be set and read freely.
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                ' Both streams are assigned before the Try opens, so the Finally block always has
                ' real stream objects to close.
                Try 
                    ' schema is declared outside the loop and reassigned on each pass, so after
                    ' the loop it refers to the last candidate checked.
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once, outside the loop. Each candidate is rewritten into
                    ' s2 on every pass.
                    dsSchema.Write(s1)
                    ' Only schemas registered under this exact target namespace are candidates.
                    ' Schemas in other namespaces never stop the Add below.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    ' When the collection for the namespace is empty, MoveNext returns False on
                    ' the first call. The body never runs, and control leaves the Try and reaches
                    ' xs.Add.
                    Do While schemas.MoveNext
                        ' Each entry from the collection is cast to XmlSchema before it can be
                        ' written. The enumerator itself is typed as the non-generic IEnumerator.
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate. Truncating it first keeps bytes from
                        ' an earlier, longer candidate from being left behind.
                        s2.SetLength(0)
                        ' The candidate is written with the same Write method used for dsSchema,
                        ' so two schema objects with the same content produce the same byte
                        ' sequence and can be compared.
                        schema.Write(s2)
                        ' Streams of different lengths are skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves both streams positioned at their end, so both are
                            ' rewound before the byte comparison.
                            s1.Position = 0
                            ' The loop below stops on whichever test fails first. For example,
                            ' with 3-byte streams that agree on every byte, three tests each read
                            ' one byte pair, s1.Position reaches 3, and the fourth test ends the
                            ' loop at the Position check without reading.
                            s2.Position = 0
                            
                            ' The loop body is empty on purpose. The condition itself calls
                            ' ReadByte on both streams, so each test advances s1 and s2 by one
                            ' byte.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 ends the search and returns without calling
                            ' xs.Add, leaving the schema set as it was.
                            If (s1.Position = s1.Length) Then
                                ' The Return sits inside the Try, so the Finally block closes s1
                                ' and s2 before control reaches the caller. Because the method
                                ' returns here, later candidates in the collection are never
                                ' examined.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Cleanup sits in Finally, so both streams are closed on the early Return and
                    ' also when Write or the enumeration throws.
                    If (Not (s1) Is Nothing) Then
                        ' Close on a MemoryStream releases it. Neither stream is used after this
                        ' point.
                        s1.Close
                    End If
                    ' s2 is closed by a separate check after s1, so closing one stream does not
                    ' depend on closing the other.
                    If (Not (s2) Is Nothing) Then
                        ' Closing s2 last does not affect the returned type, because type holds no
                        ' reference to either stream.
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when xs has no schema for the namespace, or when the loop returned
            ' on no candidate. dsSchema is then added and the type returned.
            xs.Add(dsSchema)
            ' This path returns the same type object built above. Only the state of xs differs
            ' from the early Return, because here dsSchema has been added to the set.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
        
        ''' <summary>
        ''' Creates an empty, standalone table with its schema set up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The base constructor creates an empty typed table. TableName, columns and other
            ' settings are all applied afterwards in this constructor.
            MyBase.New
            ' TableName is the name used for lookups by name in a DataSet and for XML element
            ' names, not the class name. Changing it breaks code and payloads that refer to the
            ' table by name.
            Me.TableName = "pLorvoVexPositionMstHstSelectMstNProdDetail"
            ' Column setup runs between BeginInit and EndInit, so the table is only marked
            ' initialized once InitClass has finished.
            Me.BeginInit
            ' InitClass runs with initialization open, so its work is completed together when
            ' EndInit is called.
            Me.InitClass
            ' EndInit must come after InitClass. Calling it earlier would close initialization
            ' while the table still has no columns set up.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table, but not its columns or rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Only the table settings below are taken from the argument. The base constructor
            ' gives this new table its own empty column and row collections.
            MyBase.New
            ' table.DataSet is dereferenced in the comparisons that follow, so the argument must
            ' belong to a DataSet. If its DataSet is Nothing, the first comparison throws a
            ' NullReferenceException.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet. Values equal to the DataSet's are left unset here, so they stay inherited
            ' instead of being pinned.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' For example, if the source table has CaseSensitive False while its DataSet has
                ' True, False is assigned here. String comparisons in this table then ignore case
                ' regardless of the DataSet setting.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString name, not by object identity, so two
            ' CultureInfo instances for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' For example, a source Locale whose name is "fr-FR" under a DataSet whose Locale
                ' name is "en-US" differs by name, so the source culture is assigned to this
                ' table.
                Me.Locale = table.Locale
            End If
            ' Option Compare is not set in this file, so VB uses its Binary default. Namespaces
            ' that differ only in letter case therefore count as different and are copied.
            If (table.Namespace <> table.DataSet.Namespace) Then
                ' When Namespace is assigned here, this table's XML element names are qualified by
                ' the source table's namespace rather than the DataSet's.
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            ' MinimumCapacity sets how many rows the table reserves room for at the start. Copying
            ' it gives the new table the same initial allocation as the source.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor reads the table's schema and rows back from info. This must
            ' finish before anything in this class touches the column fields.
            MyBase.New(info, context)
            ' InitVars runs after the base constructor has rebuilt the table from info, so it sees
            ' the restored columns rather than an empty table.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These properties are read-only, so callers can use a column object to index rows without
        ''' a lookup by name, but cannot replace it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
            Get
                ' The getter does no lookup by name. It returns whatever columnqMasterFlag holds,
                ' which is Nothing until that field is assigned.
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        ''' <summary>
        ''' HistoryDateColumn returns the stored DataColumn object. Indexing a row with it, as in
        ''' row(table.HistoryDateColumn), goes by reference, so it keeps working if the column's
        ''' ColumnName is changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        ''' <summary>
        ''' qMasterIDColumn has no setter. The field behind it can be reassigned only from code
        ''' inside this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        ''' <summary>
        ''' qProductTypeColumn returns the same object on every call while its field is unchanged,
        ''' so the result can be compared with Is against another column reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        ''' <summary>
        ''' Reading a row through PurchaseDateColumn gives DBNull.Value for a cell that holds no
        ''' value, as indexing by any DataColumn does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        ''' <summary>
        ''' MarketValueDateColumn can be passed to DataRow.IsNull to test a cell without converting
        ''' its value to a typed result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueDate
            End Get
        End Property
        
        ''' <summary>
        ''' Filter and sort expressions take column names as text. The ColumnName of the object
        ''' returned by MaturityDateColumn supplies that text without hard-coding it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        ''' <summary>
        ''' The DebuggerNonUserCode attribute on qFundCodeColumn makes the debugger step over this
        ''' getter when Just My Code is on. The same attribute sits on every column getter in this
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' The GeneratedCode attribute on qStockCodeColumn only records a tool name and a version
        ''' string as metadata. It does not change what the getter returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        ''' <summary>
        ''' A DataColumn can belong to only one table. Adding the object returned by ParcelIDColumn
        ''' to another table's Columns throws while its Table is still set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        ''' <summary>
        ''' UnitFaceValueColumn, like every getter here, returns the field without a null check.
        ''' Callers see Nothing rather than an exception if the field is unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        ''' <summary>
        ''' CostSCColumn and CostFCColumn return two separate fields, so each column is read and
        ''' written independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        ''' <summary>
        ''' CostFCColumn gives direct access to the column object, so its properties, such as
        ''' AllowDBNull, can be read through it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        ''' <summary>
        ''' DevCostFCColumn returns the field reference itself, so a setting changed on the returned
        ''' column is seen by every holder of that reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDevCostFC
            End Get
        End Property
        
        ''' <summary>
        ''' StatusColumn is read-only as a property, but the DataColumn it returns can still be
        ''' changed through that object's own properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        ''' <summary>
        ''' BookValueColumn and BookValue1IntColumn return two distinct fields. A value stored
        ''' through one column is not visible through the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookValue
            End Get
        End Property
        
        ''' <summary>
        ''' BookValue1IntColumn does no type conversion. The type of the values it holds is set by
        ''' the column's DataType, not by this getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookValue1Int
            End Get
        End Property
        
        ''' <summary>
        ''' MarketValueSCColumn returns the stored object without going through Columns, so it does
        ''' not depend on the column's position in the collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueSC
            End Get
        End Property
        
        ''' <summary>
        ''' MarketValueFCColumn and RefMarketValueFCColumn are separate fields, so each can be
        ''' indexed on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        ''' <summary>
        ''' RefMarketValueFCColumn returns only the column object. The cell values live in each row
        ''' and are read with row(column).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefMarketValueFC
            End Get
        End Property
        
        ''' <summary>
        ''' LastMarketValueColumn is a plain field read, so it is cheap enough to call inside a loop
        ''' over rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMarketValue
            End Get
        End Property
        
        ''' <summary>
        ''' ExchgRateColumn returns its field unchanged. Any row-level handling of empty cells
        ''' happens where rows are read, not here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchgRate
            End Get
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsStockColumn, DRGainsStockColumn and CRGainsStockColumn each return their
        ''' own field, and none of them derives a value from the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnrealisedGainsStock
            End Get
        End Property
        
        ''' <summary>
        ''' DRGainsStockColumn does not compute anything. It exposes the stored column so rows can
        ''' be indexed by it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRGainsStock
            End Get
        End Property
        
        ''' <summary>
        ''' CRGainsStockColumn is independent of DRGainsStockColumn, so changing a cell in one
        ''' column leaves the other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRGainsStock
            End Get
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsExchgColumn reads its own field, which is separate from the one behind
        ''' UnrealisedGainsStockColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnrealisedGainsExchg
            End Get
        End Property
        
        ''' <summary>
        ''' DRGainsExchgColumn returns the same reference on every call while columnDRGainsExchg is
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRGainsExchg
            End Get
        End Property
        
        ''' <summary>
        ''' CRGainsExchgColumn exposes the column object, whose Ordinal gives its position in the
        ''' table once it belongs to one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRGainsExchg
            End Get
        End Property
        
        ''' <summary>
        ''' ValGainsColumn returns Nothing if columnValGains has not been assigned, and indexing a
        ''' row with Nothing throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValGains
            End Get
        End Property
        
        ''' <summary>
        ''' CheckValReturnColumn only returns the stored column. Any check on cell values is made by
        ''' the code that reads rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckValReturn
            End Get
        End Property
        
        ''' <summary>
        ''' RatioColumn does no arithmetic. It exposes the stored column so row cells can be read or
        ''' written through it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatio
            End Get
        End Property
        
        ''' <summary>
        ''' PriceCurrColumn returns its field directly and adds no formatting or conversion of the
        ''' cell values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceCurr
            End Get
        End Property
        
        ''' <summary>
        ''' PurchaseYTMColumn and ValueYTMColumn are two separate fields, indexed independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        ''' <summary>
        ''' ValueYTMColumn gives the same reference each time, so it can be cached by a caller for
        ''' repeated row access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueYTM
            End Get
        End Property
        
        ''' <summary>
        ''' AccruedInterestColumn, DRAccruedIntColumn and CRAccruedIntColumn each expose their own
        ''' column, and none of them sums the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        ''' <summary>
        ''' DRAccruedIntColumn is a direct field read with no side effects, so calling it has no
        ''' effect on the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRAccruedInt
            End Get
        End Property
        
        ''' <summary>
        ''' CRAccruedIntColumn returns its field as it stands, so it returns Nothing until
        ''' columnCRAccruedInt is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRAccruedInt
            End Get
        End Property
        
        ''' <summary>
        ''' AmortAccreationColumn uses the name as written. Code that refers to this column must use
        ''' the same spelling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmortAccreation
            End Get
        End Property
        
        ''' <summary>
        ''' DRAmortAccreColumn and CRAmortAccreColumn are separate fields, exposed the same way as
        ''' the other DR and CR pairs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRAmortAccre
            End Get
        End Property
        
        ''' <summary>
        ''' CRAmortAccreColumn returns the column object only. Cell values are held per row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRAmortAccre
            End Get
        End Property
        
        ''' <summary>
        ''' DiminutionColumn, DRDiminutionColumn and CRDiminutionColumn each return a distinct
        ''' field, and none of them derives a value from the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiminution
            End Get
        End Property
        
        ''' <summary>
        ''' DRDiminutionColumn gives reference access to the column, so a row can be indexed without
        ''' using its name string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRDiminution
            End Get
        End Property
        
        ''' <summary>
        ''' CRDiminutionColumn is independent of DRDiminutionColumn, so each holds its own values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRDiminution
            End Get
        End Property
        
        ''' <summary>
        ''' qBankAccNoColumn returns the stored object. It performs no validation of the values held
        ''' in that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        ''' <summary>
        ''' qIntSectorColumn is a plain getter, so reading it never changes the table or its rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIntSector
            End Get
        End Property
        
        ''' <summary>
        ''' qRankColumn exposes the column itself. Any ordering by it is applied by a sort
        ''' expression on the column, not by this getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqRank
            End Get
        End Property
        
        ''' <summary>
        ''' BoardColumn returns its field, which is Nothing until columnBoard is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoard
            End Get
        End Property
        
        ''' <summary>
        ''' CloseCycleColumn is read-only, so callers cannot swap in a different DataColumn through
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseCycle
            End Get
        End Property
        
        ''' <summary>
        ''' LCDColumn and NCDColumn return two different fields and are indexed separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLCD
            End Get
        End Property
        
        ''' <summary>
        ''' NCDColumn returns the same reference on every call while columnNCD is unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNCD
            End Get
        End Property
        
        ''' <summary>
        ''' BndCalc_cColumn keeps the underscore from its field name, columnBndCalc_c. Callers must
        ''' use that spelling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBndCalc_c
            End Get
        End Property
        
        ''' <summary>
        ''' ExFaceValueColumn exposes the column object for row indexing and adds no conversion of
        ''' its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExFaceValue
            End Get
        End Property
        
        ''' <summary>
        ''' ExPreAcqColumn, ExPreAcqSCColumn and PreAcqSCColumn are three separate fields, and each
        ''' is read on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExPreAcq
            End Get
        End Property
        
        ''' <summary>
        ''' ExPreAcqSCColumn returns columnExPreAcqSC as stored, with no lookup in Columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExPreAcqSC
            End Get
        End Property
        
        ''' <summary>
        ''' PreAcqSCColumn is a direct field read and does not depend on ExPreAcqSCColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreAcqSC
            End Get
        End Property
        
        ''' <summary>
        ''' TestValueColumn returns its field like every other column getter here, and it has no
        ''' setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestValue
            End Get
        End Property
        
        ''' <summary>
        ''' vaHedgeTagKeyColumn keeps its lower-case prefix. References to it must match that exact
        ''' casing in any language that is case-sensitive.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaHedgeTagKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaHedgeTagKey
            End Get
        End Property
        
        ''' <summary>
        ''' iMultiEvtFlagColumn returns the stored column. The kind of values its cells take is set
        ''' by the column, not by this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMultiEvtFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniMultiEvtFlag
            End Get
        End Property
        
        ''' <summary>
        ''' fPriceMultipleColumn and fRefPriceColumn return two separate fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfPriceMultiple
            End Get
        End Property
        
        ''' <summary>
        ''' fRefPriceColumn is a plain field read and changes no state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfRefPrice
            End Get
        End Property
        
        ''' <summary>
        ''' iDeltaColumn is the last column getter, and like the rest it returns Nothing until its
        ''' field is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iDeltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniDelta
            End Get
        End Property
        
        ''' <summary>
        ''' All four events below share one handler delegate type, so a single method with that
        ''' signature can be attached to any of them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMstNProdDetailRowChanging As pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEventHandler
        
        ''' <summary>
        ''' A VB RaiseEvent on an event with no attached handler does nothing, so the Changed event
        ''' needs no subscribers for the table to work.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMstNProdDetailRowChanged As pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEventHandler
        
        ''' <summary>
        ''' The Deleting and Deleted events are declared separately from Changing and Changed. A
        ''' handler attached to one event is not called for the others.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMstNProdDetailRowDeleting As pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEventHandler
        
        ''' <summary>
        ''' Handlers attach with AddHandler or a WithEvents field, and stay attached until
        ''' RemoveHandler is called or the table is released.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMstNProdDetailRowDeleted As pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
