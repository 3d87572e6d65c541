Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class v_LorvoVexPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table when it is serialized with its
            ''' data set. The type holds a sequence of inline schema elements followed by one
            ''' diffgram element, plus two fixed attributes for the data set namespace and the table
            ''' class name. As a side effect the data set's schema may be added to xs, so the
            ''' caller's schema set grows on the first call for a namespace.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' A shared method that takes an XmlSchemaSet and returns an XmlSchemaComplexType
                ' has the shape XmlSerializer expects when an XmlSchemaProvider attribute, like
                ' the one on the next class, names a method: the serializer passes its own schema
                ' set as xs and uses the returned type. The type built here declares no column
                ' elements itself. It holds two wildcard particles and two fixed attributes, and
                ' the data set schema is placed in xs alongside it.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                ' Items in an XmlSchemaSequence must appear in the order they were added. The
                ' schema wildcard is added first and the diffgram wildcard second, so swapping the
                ' two Items.Add calls would reverse the element order that a matching payload
                ' needs.
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new data set is created on every call only to read its Namespace and its
                ' serializable schema. Nothing else of it is used.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' This wildcard matches elements from the XSD namespace itself, so a payload may
                ' carry its own schema ahead of the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' With the XSD namespace, lax processing and a range of zero to unbounded, the
                ' payload may carry any number of inline schema elements, or none. They are
                ' validated only where a matching schema is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Occurrence bounds on XmlSchemaParticle are Decimal values, so zero is written as
                ' New Decimal(0). A zero minimum makes the schema elements optional, so a payload
                ' that carries only the diffgram still matches.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the value XmlSchemaParticle uses for an unbounded maximum.
                ' When written out, it appears as maxOccurs="unbounded" rather than as a number.
                any1.MaxOccurs = Decimal.MaxValue
                ' Strict processing would instead require a known schema for every inline schema
                ' element and reject the payload otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' Adding this wildcard first puts the schema elements ahead of the diffgram in the
                ' sequence.
                sequence.Items.Add(any1)
                ' A second, separate wildcard object is needed because this one has its own
                ' namespace and bounds. Reusing any1 would change the particle that is already in
                ' the sequence.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The diffgram element is required. MinOccurs is 1 and MaxOccurs keeps its default
                ' of 1, so exactly one must follow the schema elements. Processing is lax here as
                ' well.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The value 1 is what makes the diffgram mandatory. With 0 instead, a payload
                ' holding only schema elements, or nothing at all, would also match this type.
                any2.MinOccurs = New Decimal(1)
                ' Lax lets the elements inside the diffgram pass without declarations in this
                ' type. Any of them that a known schema does describe are still checked against
                ' that schema.
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' As the second item, the diffgram follows whatever schema elements came before
                ' it.
                sequence.Items.Add(any2)
                ' The attribute gets a Name and a FixedValue but no SchemaTypeName, so its simple
                ' type is left at the schema default and only the fixed value constrains it.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed to the data set's namespace, so a document that names another namespace
                ' does not match this type.
                attribute1.FixedValue = ds.Namespace
                ' Attributes in XML schema are unordered, so the order of the two
                ' type.Attributes.Add calls has no effect, unlike the order of the sequence items.
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' Attribute names within one complex type must differ. A second attribute also
                ' named namespace would make the type invalid once the schema set is compiled.
                attribute2.Name = "tableTypeName"
                ' This is a string literal that the compiler does not tie to the class name, so
                ' renaming the class leaves this value unchanged.
                attribute2.FixedValue = "v_LorvoVexPositionTrnDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence becomes the type's content model. Without this assignment the type
                ' would carry the two attributes but allow no child elements at all.
                type.Particle = sequence
                ' The block below checks xs for an identical serialized copy of this schema before
                ' adding it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison is needed only when xs already holds schemas for this target
                ' namespace. Otherwise the schema goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the data set's schema and s2 receives each candidate in turn, so
                    ' the reference bytes are written only once per call.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    ' The Try starts only after both streams exist, so the Finally block below
                    ' always has two streams to close.
                    Try 
                        ' This variable is declared once before the loop and reassigned on each
                        ' pass. Its value after the loop is not read.
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The data set's schema is written into s1 once and serves as the
                        ' reference for every candidate.
                        dsSchema.Write(s1)
                        ' Several schemas may share one target namespace, so each of them is tried
                        ' in turn.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        ' If the collection for this namespace has no entries, the first MoveNext
                        ' returns False, the body never runs and control falls through to xs.Add.
                        Do While schemas.MoveNext
                            ' Current is typed as Object on the non-generic enumerator, so each
                            ' entry is cast back to XmlSchema before it can be written.
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate. Cutting it to zero length drops
                            ' the previous candidate's bytes, so the next Write starts from an
                            ' empty buffer and the length test sees only this candidate.
                            s2.SetLength(0)
                            ' Write serializes the candidate as XML into s2. Because SetLength(0)
                            ' also pulls the position back to 0, the candidate's bytes start at
                            ' offset 0, just like the reference bytes in s1.
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ cannot be equal, so the byte
                            ' loop runs only when the lengths agree. Both positions must be reset
                            ' first, because Write leaves each stream positioned at its end.
                            If (s1.Length = s2.Length) Then
                                ' For example, if both schemas serialize to 512 bytes, both
                                ' positions sit at 512 after the writes, and s1 may also hold a
                                ' position left over from an earlier candidate. Without this reset
                                ' the loop condition would find s1.Position equal to s1.Length at
                                ' once and treat the pair as equal without comparing a single
                                ' byte.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the first
                                ' pair that differs or when s1 runs out. The loop body is empty
                                ' because each ReadByte call already moves its stream forward by
                                ' one byte.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' For example, take two 10-byte streams whose bytes at index 4
                                ' differ. The fifth pass reads index 4 from both streams, the
                                ' bytes do not match, the loop stops, and s1.Position is 5. Since
                                ' 5 is not 10, no match is reported and the next candidate is
                                ' tried.
                                If (s1.Position = s1.Length) Then
                                    ' Returning here skips xs.Add, so a schema identical to one
                                    ' already in xs is not added a second time and xs is left
                                    ' unchanged on this path.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' This runs on every exit, including the early Return inside the loop, so
                        ' both buffers are closed whether or not a match was found.
                        If (Not (s1) Is Nothing) Then
                            ' Close ends the stream's use and runs on both the match path and the
                            ' no-match path.
                            s1.Close
                        End If
                        ' The Nothing test keeps Close from being called on a missing reference.
                        ' Here both streams were created before the Try, so the test passes on
                        ' every path shown.
                        If (Not (s2) Is Nothing) Then
                            ' s2 is closed in the same way as s1, independently of the earlier
                            ' Close call.
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when xs had no schema for this namespace, or when no candidate
                ' passed the comparison above. In the second case xs ends up holding more than one
                ' schema for the same namespace.
                xs.Add(dsSchema)
                ' The same type object is returned on both paths. The only difference between them
                ' is whether xs gained dsSchema.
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
            ''' All three events use the same pvLorvoVexPositionTrnGetTrnMstExtRowChangeEventHandler
            ''' delegate, so one handler method with that signature can be attached to any of them.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionTrnGetTrnMstExtRowChanging As pvLorvoVexPositionTrnGetTrnMstExtRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers attached with AddHandler are held by the table. A table that outlives a
            ''' subscriber keeps that subscriber reachable until RemoveHandler is called.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionTrnGetTrnMstExtRowChanged As pvLorvoVexPositionTrnGetTrnMstExtRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting shares its delegate type with Changing and Changed, so a handler's
            ''' signature alone does not tell which of the three events invoked it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionTrnGetTrnMstExtRowDeleting As pvLorvoVexPositionTrnGetTrnMstExtRowChangeEventHandler
            
            ''' <summary>
            ''' This public constructor builds a free-standing table. The name set here is the one
            ''' the table keeps if it is later added to a DataSet, unless it is renamed first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before initialization starts. BeginInit and EndInit
                ' surround InitClass, so column setup counts as one initialization and the
                ' DataTable applies its deferred work at EndInit.
                MyBase.New
                ' TableName is the key under which a DataSet's Tables collection finds the table
                ' by name, so changing this literal changes how callers must look the table up.
                Me.TableName = "pvLorvoVexPositionTrnGetTrnMstExt"
                ' DataTable implements ISupportInitialize, which is where the BeginInit and
                ' EndInit pair comes from.
                Me.BeginInit
                Me.InitClass
                ' If InitClass throws, the exception leaves the constructor before this line runs,
                ' and no table object reaches the caller.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Friend limits this constructor to code in the same assembly. It builds a table
            ''' shaped like an existing one, and the caller supplies the source table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an existing table, but no columns, rows or
                ' constraints. The table must belong to a DataSet, because table.DataSet is read
                ' below without a check.
                MyBase.New
                ' The name is copied unconditionally. A DataSet's Tables collection rejects two
                ' tables with the same name and namespace, so this copy cannot be added to the
                ' same data set as its source unless one of them is renamed or given another
                ' namespace.
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when the source table differs from its data set.
                ' Setting it every time would fix the value and stop this table from following the
                ' data set it belongs to.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' For example, if the source table is case-sensitive while its data set is
                    ' not, the new table is set to True. When both values are False, nothing is
                    ' set, and the new table follows whichever data set it joins.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, not by reference. Two separate CultureInfo
                ' objects for the same culture therefore count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' For example, if the table uses fr-FR while its data set uses en-US, the
                    ' table's own CultureInfo is copied. If both report en-US, nothing is copied.
                    Me.Locale = table.Locale
                End If
                ' Same rule as above: Namespace is copied only when the source table uses its own
                ' instead of the data set's.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' For example, if the table's namespace differs from its data set's namespace,
                    ' that table namespace is copied. If both hold the same string, nothing is
                    ' copied.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the data set's values
                ' are.
                Me.Prefix = table.Prefix
                ' DataSet has no MinimumCapacity of its own, so there is no inherited value to
                ' compare against, and the table's value is taken as it is.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Being Protected, this constructor is reached through runtime deserialization of this
            ''' type or from derived classes, not by ordinary callers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' Serialization constructor. The base restores the table from info first, and
                ' InitVars runs afterwards so it works on the restored columns, not on an empty
                ' table.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The Column properties are read-only, so callers can use the column but cannot
            ''' replace the DataColumn a field refers to.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter hands back the stored DataColumn reference itself, so changes a
                    ' caller makes to that column, such as its Caption or DefaultValue, apply to
                    ' this table's column.
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' The field is returned directly rather than looked up in Columns by name, so
                    ' the property keeps working if the column's ColumnName is later changed.
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter does no check of its own. Until the backing field is assigned it
                    ' holds Nothing, and that is what this property then returns.
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    ' DebuggerNonUserCodeAttribute marks the getter as non-user code, so with Just
                    ' My Code enabled the debugger steps over it instead of into it.
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleIDColumn() As Global.System.Data.DataColumn
                Get
                    ' The returned column can be passed directly to a row's indexer, as in
                    ' row(table.SettleIDColumn), which reads the value without a lookup by name.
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
                    ' The property converts nothing. Values read through this column keep whatever
                    ' DataType the column object carries.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' Passing this column to DataRow.IsNull tests the row's value in this column
                    ' for DBNull before it is read.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WSPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWSPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WSYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWSYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WSProfitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWSProfit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WSSettledValueColumn() As Global.System.Data.DataColumn
                Get
                    ' The DataRow indexer expects a column that belongs to the row's own table.
                    ' Passing this column to a row of another table raises an ArgumentException
                    ' rather than returning a value.
                    Return Me.columnWSSettledValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentEntity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContractNoteColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnContractNote
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummFVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCummFV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummCostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCummCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCGrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranSCControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranSCControl
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccSCControl
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' Expression strings given to DataTable.Select or Compute refer to columns by
                    ' name, so they must match this column's ColumnName, not the property name.
                    Return Me.columnAccSCNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranBuyCapitalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranBuyCapital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccCapitalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccCapital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranIncomeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranIncome
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccTIColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccTI
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranGainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccGainColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccGain
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    ' Like the other accessors, this one reads only its own field and does not
                    ' touch the table's rows, so calling it while rows are being changed has no
                    ' effect on them.
                    Return Me.columnTranAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranPreAcq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccPreAcq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranExpensesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranExpenses
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccExpensesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccExpenses
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranFXGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranFXGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccFXGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccFXGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarriedDealColumn() As Global.System.Data.DataColumn
                Get
                    ' This is the last column accessor in the class. Like the rest, it is a plain
                    ' field read with no lookup and no validation.
                    Return Me.columnMarriedDeal
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
