' Declares part of the DsProGenBo DataSet with two nested typed tables: spFOAAATrnProcessDataTable
' supplies the XML schema description that serializers ask for, and
' pvLorvoVexPositionTrnGetFWDTrnListDataTable builds a table and exposes its columns through
' read-only properties. GetTypedTableSchema describes the table as a sequence holding optional
' inline XML Schema content and one diffgram element. It also adds the dataset's own schema to the
' caller's schema set, unless a schema with the same target namespace already matches it byte for
' byte. The second table can be built new, copied in settings from an existing DataTable, or
' restored from serialization, and each path runs InitClass or InitVars before its column
' properties are read. Option Strict Off lets implicit narrowing conversions and late binding
' compile anywhere in the file.
Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spFOAAATrnProcessDataTable
            Inherits Global.System.Data.TypedTableBase(Of spFOAAATrnProcessRow)
            
            ''' <summary>
            ''' Returns the XML schema complex type for this table, shaped the way a serialized
            ''' DataTable appears: inline schema content followed by a diffgram. As a side effect it
            ''' adds the DsProGenBo schema to xs, so a serializer that collects schemas from several
            ''' tables ends up with one copy of the dataset schema. Callers must pass a non-Nothing
            ''' XmlSchemaSet, because xs is dereferenced with no check. The returned type is built
            ''' fresh on every call, so changing it does not affect later calls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type gets two fixed attributes and a particle made of the sequence
                ' below; it is what both return paths hand back.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenBo instance is created only to read its Namespace and its
                ' serializable schema. Any cost of building the dataset is paid on every call.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits elements from the XML Schema namespace, which is where
                ' an inline schema written ahead of the data would sit.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue make this wildcard optional and
                ' unbounded, so XML with no inline schema, or with several schema elements, still
                ' validates.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates matching elements only when a schema for them is known
                ' and skips them otherwise, so unknown inline content does not fail validation.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard admits elements from the diffgram namespace, which carries
                ' the row data with its change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one diffgram
                ' element is expected after the optional schema content.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' A fixed "namespace" attribute ties the XML to the dataset's namespace; with
                ' FixedValue set, any value other than ds.Namespace fails validation.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' A fixed "tableTypeName" attribute records which typed table class the element
                ' belongs to, so a reader can tell this table's XML from another's.
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spFOAAATrnProcessDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable gives the dataset schema as an XmlSchema object, whose
                ' TargetNamespace is used below to look for an existing copy in xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only when xs already holds some schema for that target
                ' namespace; otherwise control goes straight to the Add at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two in-memory streams hold serialized schemas so they can be compared as
                    ' bytes rather than through XmlSchema object equality, which would compare
                    ' references.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1 and reused for every
                        ' candidate, while s2 is rewritten for each one.
                        dsSchema.Write(s1)
                        ' Only the schemas registered under the same target namespace are
                        ' candidates; schemas in other namespaces in xs are never looked at.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each write, so bytes from a longer
                            ' earlier candidate cannot be left behind and throw off the length
                            ' check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a quick filter that skips the byte loop for most
                            ' non-matching schemas. For example, with s1 at 1200 bytes, a
                            ' candidate of 1180 bytes is passed over at once, and only a 1200-byte
                            ' candidate is read byte by byte.
                            If (s1.Length = s2.Length) Then
                                ' Both positions go back to 0 because writing left them at the end
                                ' of each stream, and ReadByte would otherwise start past the
                                ' data.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty; all the work is in the condition. Each
                                ' test reads one byte from each stream, and the loop ends when s1
                                ' runs out or when a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1's position has reached its end, the candidate is taken
                                ' as already present, and the method returns without adding
                                ' dsSchema. This avoids adding a second schema for the same target
                                ' namespace, which XmlSchemaSet may then reject or report as a
                                ' duplicate when the set is compiled.
                                If (s1.Position = s1.Length) Then
                                    ' This return runs inside the Try, so the Finally block below
                                    ' still closes both streams before the method exits.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on every exit from the Try, whether by the early
                        ' return, by the loop running out of candidates, or by an exception from
                        ' Write or the enumerator.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        ' The Nothing checks cannot fail here, because both streams are assigned
                        ' before the Try begins.
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the target namespace or when no candidate
                ' matched, so the dataset schema is added before the type is returned.
                xs.Add(dsSchema)
                ' Both paths return the same kind of type object, and only the side effect on xs
                ' differs between them.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionTrnGetFWDTrnListRow)
            
            ''' <summary>
            ''' Builds an empty table with its own name, then runs InitClass inside
            ''' BeginInit/EndInit, so column setup is handled as one initialization batch and
            ''' finished by EndInit. DebuggerNonUserCode makes the debugger step over this and the
            ''' other members by default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name is set before InitClass runs, so the table already has its final name
                ' while columns are being added.
                Me.TableName = "pvLorvoVexPositionTrnGetFWDTrnList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings, but no columns or rows, from an existing DataTable. The
            ''' source must belong to a DataSet, since table.DataSet is dereferenced with no check
            ''' and would throw a NullReferenceException if it were Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is set only when the source table differs from its dataset. A
                ' DataTable that was never set explicitly follows its DataSet's value, and leaving
                ' it unset keeps that inheritance for the new table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names rather than by reference, so two
                ' separate CultureInfo objects for the same culture count as equal and Locale is
                ' not pinned needlessly.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule: it is copied only when the source overrides the
                ' dataset's namespace, so an inherited namespace stays inherited.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied with no comparison, because they have no
                ' dataset-level value to fall back on.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' This is the deserialization constructor. The base constructor restores the table's
            ''' state from info and context, and then InitVars runs on the restored table.
            ''' InitClass, which the parameterless constructor uses, is not called on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the DataColumn stored in its matching field, with no
            ''' lookup by name and no null check. Callers get the column object itself, so a change
            ''' they make to it, such as to AllowDBNull or Caption, affects this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    ' The property has no setter, so callers cannot swap in a different column,
                    ' although the returned object can still be modified.
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' As with the other accessors, this reads a field and does no work, so it is
                    ' cheap to call inside loops over rows.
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
                    ' Passing the returned column object to a row indexer or to DataRow.IsNull
                    ' ties the call to this column object, so renaming the column does not break
                    ' it.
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
                    ' Returns columnSettleGroup as it stands; if the field had not been set, the
                    ' result would be Nothing, and using it as a row index would throw.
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
                    ' Each accessor exposes exactly one field, and no property here reads or
                    ' changes another column.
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
                    ' Like the other accessors, this one has no side effects and raises no events,
                    ' so reading it does not mark rows as changed.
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
                    ' TradeDateColumn, ValueDateColumn, PayDateColumn, MaturityDateColumn,
                    ' AccDateColumn and RevDateColumn sit next to each other here, and each
                    ' returns its own separate field.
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
                    ' The returned column's DataType and AllowDBNull settings decide which values
                    ' rows accept, and those settings are not changed here.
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
                    ' Returns the field with no copying, so the same column object comes back on
                    ' every call and can safely be compared by reference.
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
                    ' TranPriceColumn, fTranRefPriceColumn and WSPriceColumn each return a
                    ' different column object, even though their names look alike.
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
                    ' Names such as WSYTM are used as they stand; the property name is the field
                    ' name without the "column" prefix, and the same pattern holds for every
                    ' accessor here.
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
                    Return Me.columnWSSettledValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    ' The value returned is fixed for this table instance, so callers may cache it
                    ' for as long as they use the same table.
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
                    ' Column accessors are per table instance, so a second table of this type
                    ' returns its own column objects, not these.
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
                    ' TranYTMColumn, SellYTMColumn and AmortYTMColumn are independent accessors;
                    ' reading one has no effect on the others.
                    Return Me.columnTranYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SellYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSellYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    ' UnitFaceValueColumn, CummFVColumn and ExFaceValueColumn each map to a
                    ' separate field, with no computed or combined value.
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
            Public ReadOnly Property BaseMasterUnitsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseMasterUnits
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    ' CostSCColumn and CostFCColumn follow the same one-field pattern, and neither
                    ' converts between the two columns.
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
                    ' SCGrossProceedColumn and SCNetProceedColumn are exposed separately; nothing
                    ' here derives one from the other.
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
                    Return Me.columnAccSCNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' The Tran and Acc accessors come in pairs, such as TranProceedColumn and
                    ' AccProceedColumn, and each member of a pair returns its own field.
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
                    ' TranIncomeColumn pairs with AccTIColumn below; the names differ in form, but
                    ' each is still a plain field return.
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
                    ' TranAmortAccreColumn and AccAmortAccreColumn mirror the other pairs, and
                    ' each returns one field with no computation.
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
                    ' Expense columns follow the same pattern: TranExpensesColumn and
                    ' AccExpensesColumn each return their own field.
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
                    ' TranFXGnLColumn and AccFXGnLColumn are the last Tran/Acc pair, and each
                    ' returns its stored column unchanged.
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
                    ' MarriedDealColumn returns its field the same way, and its name says nothing
                    ' about the column's DataType.
                    Return Me.columnMarriedDeal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' BrokerageFeeColumn is the last accessor in the class; a new column would
                    ' need a field and a property following this same pattern.
                    Return Me.columnBrokerageFee
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
