Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectPerfAttrDataDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectPerfAttrDataRow)
            
            ''' <summary>
            ''' Callers get a typed row without casting it themselves. CType here is a reference
            ''' conversion, so if NewRow ever returned another row class it would throw
            ''' InvalidCastException rather than return Nothing. Fill in the row's values, then pass
            ''' it to Rows.Add, which is where constraints are checked against it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectPerfAttrDataRow() As pLorvoVexPositionMstHstSelectPerfAttrDataRow
                ' The new row is detached. It takes part in the table, and in the events below,
                ' only after it is added to Rows.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectPerfAttrDataRow)
            End Function
            
            ''' <summary>
            ''' Every row this table creates, through NewRow or when loading, goes through this
            ''' builder. That is what makes the typed casts in the event overrides hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The builder argument goes straight to the typed row's constructor, and the table
                ' does not keep it. If this returned any other DataRow subclass, untyped rows
                ' would enter the table, and every CType to the typed row in this class would then
                ' fail at run time.
                Return New pLorvoVexPositionMstHstSelectPerfAttrDataRow(builder)
            End Function
            
            ''' <summary>
            ''' The declared row type must match the class returned by NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base DataTable uses the reported type when it builds arrays of rows. This is
                ' why arrays it hands out, such as those from Select, can be cast to arrays of the
                ' typed row.
                Return GetType(pLorvoVexPositionMstHstSelectPerfAttrDataRow)
            End Function
            
            ''' <summary>
            ''' RowChanged is raised after an add, a change, a commit, a rollback and similar
            ''' actions, and e.Action says which one. Handlers of the typed event therefore see rows
            ''' that already hold the new values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base DataTable handler runs first, so its own untyped RowChanged subscribers
                ' are notified before the typed event fires. The typed event is raised only when
                ' at least one handler is attached. No event-args object is allocated otherwise.
                MyBase.OnRowChanged(e)
                ' For each event, VB creates a hidden field named after the event with an Event
                ' suffix. That field holds the combined handler delegate and is Nothing while no
                ' handler is attached, so this test asks whether anyone subscribed.
                If (Not (Me.pLorvoVexPositionMstHstSelectPerfAttrDataRowChangedEvent) Is Nothing) Then
                    ' The cast to the typed row is valid because NewRowFromBuilder only ever
                    ' creates rows of this type for this table.
                    RaiseEvent pLorvoVexPositionMstHstSelectPerfAttrDataRowChanged(Me, New pLorvoVexPositionMstHstSelectPerfAttrDataRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectPerfAttrDataRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Changing fires before the change is applied. The base handler runs first, and
                ' the typed handlers follow with the same row and action.
                MyBase.OnRowChanging(e)
                ' Each of the four overrides tests the hidden field of its own event. Attaching
                ' only a Changed handler therefore never causes Changing event objects to be
                ' built.
                If (Not (Me.pLorvoVexPositionMstHstSelectPerfAttrDataRowChangingEvent) Is Nothing) Then
                    ' Nothing in this method catches exceptions, so one thrown by a typed handler
                    ' leaves this method and reaches the code that changed the row. Because the
                    ' base handler has already run, the untyped subscribers have been notified
                    ' even when a typed one then throws.
                    RaiseEvent pLorvoVexPositionMstHstSelectPerfAttrDataRowChanging(Me, New pLorvoVexPositionMstHstSelectPerfAttrDataRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectPerfAttrDataRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleted fires after the row has been marked deleted. Handlers receive the typed
                ' row and the same DataRowAction as the base event.
                MyBase.OnRowDeleted(e)
                ' Once the row is deleted, its current values can no longer be read. A handler
                ' that needs them must ask for DataRowVersion.Original, and a row that was added
                ' and never accepted has no original version either.
                If (Not (Me.pLorvoVexPositionMstHstSelectPerfAttrDataRowDeletedEvent) Is Nothing) Then
                    ' Order matters for a handler that reacts to a deletion by touching the table.
                    ' When this line runs, all untyped RowDeleted subscribers have already
                    ' returned.
                    RaiseEvent pLorvoVexPositionMstHstSelectPerfAttrDataRowDeleted(Me, New pLorvoVexPositionMstHstSelectPerfAttrDataRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectPerfAttrDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleting is the last point at which the row still exposes its current values. A
            ''' handler that needs them should read them here rather than in Deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires before the row is marked deleted. The base handler runs first,
                ' then the typed handlers.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectPerfAttrDataRowDeletingEvent) Is Nothing) Then
                    ' An exception from a typed Deleting handler propagates out of this method.
                    ' The untyped subscribers have already been told about a deletion that this
                    ' exception may then abort.
                    RaiseEvent pLorvoVexPositionMstHstSelectPerfAttrDataRowDeleting(Me, New pLorvoVexPositionMstHstSelectPerfAttrDataRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectPerfAttrDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The typed parameter admits only rows of this row class. Whether the row actually
            ''' belongs to this table instance is decided by Rows.Remove, not here. To keep a
            ''' deletion that a later update can still see, call Delete on the row instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectPerfAttrDataRow(ByVal row As pLorvoVexPositionMstHstSelectPerfAttrDataRow)
                ' DataRowCollection.Remove takes the row out of the collection at once rather than
                ' marking it deleted. A later update will not see it as a pending deletion.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' This is the schema provider for XML serialization of the table. It returns a complex
            ''' type whose content is a schema part followed by a diffgram part. As a side effect,
            ''' it also makes sure the dataset schema is registered in xs. xs must not be Nothing,
            ''' because it is dereferenced unconditionally.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type stays anonymous. Only its particle and its two attributes are
                ' set below, and the same object is returned on both exit paths.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
                ' Items in an XmlSchemaSequence must appear in the order they are added. The
                ' schema wildcard therefore goes in before the diffgram wildcard, which matches
                ' the serialized layout of an inline schema followed by a diffgram.
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
                ' A fresh dataset instance is created only to read its Namespace and its
                ' serializable schema. No rows from any live dataset are involved.
                Dim ds As DsProGenBo = New DsProGenBo
                ' The first wildcard admits any number of elements from the XML Schema namespace,
                ' including none: MinOccurs 0 and MaxOccurs Decimal.MaxValue, which stands for
                ' unbounded. Lax processing validates those elements only where a declaration is
                ' available.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                ' This is the namespace of XML Schema itself, so the wildcard matches the inline
                ' xs:schema element that comes before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs is a Decimal property, hence the explicit New Decimal. A value of zero
                ' means content with no inline schema still validates.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' Adding any1 first makes it the first item of the sequence.
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace.
                ' MaxOccurs keeps its default of 1, so after any schema elements the content must
                ' include that diffgram element.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                ' This namespace string identifies the DataSet diffgram format. The element
                ' matched here is the diffgram that carries the table's rows.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                ' As with the first wildcard, lax processing validates diffgram content only where
                ' the set holds a declaration for it.
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' Because it is added second, it follows the optional schema elements in the
                ' sequence.
                sequence.Items.Add(any2)
                ' Fixed attribute values let a reader of the schema tie this complex type back to
                ' the dataset's namespace and to this exact table type name. Renaming the class
                ' without updating the tableTypeName string breaks that link.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                ' The attribute name is plain text, and a consumer matches it as the literal
                ' string namespace.
                attribute1.Name = "namespace"
                ' Because ds is freshly constructed, this is the namespace the DsProGenBo
                ' constructor leaves in place. A namespace that a live instance may have been
                ' given since then is not reflected here.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' The string repeats this class's name exactly, including the DataTable suffix at
                ' its end.
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectPerfAttrDataDataTable"
                type.Attributes.Add(attribute2)
                ' Setting the particle last does not change the result. The sequence object
                ' already holds both wildcards, and the type refers to that same object.
                type.Particle = sequence
                ' GetSchemaSerializable is a protected member of DataSet. This nested class may
                ' call it on ds because ds is of the containing DsProGenBo type. The returned
                ' schema's TargetNamespace drives the duplicate check that follows.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The dataset's schema is added to the set at most once per identical copy. When
                ' the set already holds schemas for this target namespace, each is compared byte
                ' for byte with this one, and a match returns early without adding. If none match,
                ' or the namespace is absent, control falls through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both buffers are created only on this path, where a byte comparison may be
                    ' needed. They are created before the Try, so the Finally block always has
                    ' both of them to close.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Try 
                        ' schema holds the current candidate. It starts as Nothing and is
                        ' reassigned on each pass of the loop.
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset's own schema is written once, outside the loop. Each
                        ' candidate is then compared against this same buffer.
                        dsSchema.Write(s1)
                        ' Given a namespace, Schemas yields only the schemas in the set whose
                        ' target namespace equals the dataset's. Schemas for other namespaces are
                        ' never compared.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        ' The loop ends either with the early Return on a match or when the
                        ' candidates run out. Running out leads through the Finally block to the
                        ' Add.
                        Do While schemas.MoveNext
                            ' The set holds XmlSchema objects, so this cast matches what the
                            ' enumerator yields.
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate. Truncating it to zero before each
                            ' write keeps bytes from a longer earlier schema from trailing into
                            ' this comparison.
                            s2.SetLength(0)
                            ' The comparison is on serialized text, not on meaning. Two schemas
                            ' that declare the same things but write them in a different order or
                            ' form count as different, and the dataset schema is then added
                            ' alongside the existing one.
                            schema.Write(s2)
                            ' Streams of different length cannot be identical, so the byte scan
                            ' runs only when the lengths agree. This skips reading any candidate
                            ' whose serialized size differs.
                            If (s1.Length = s2.Length) Then
                                ' Both streams were just written and so stand at their ends.
                                ' Rewinding them lets the scan start from the first byte; for
                                ' example, with two 500-byte streams both positions go from 500 to
                                ' 0.
                                s1.Position = 0
                                ' s2 must be rewound too. ReadByte on a stream at its end returns
                                ' -1, which never equals a real byte read from s1, so the scan
                                ' would stop at once and report a mismatch.
                                s2.Position = 0
                                
                                ' This advances both streams in step and stops at the first
                                ' differing byte or at the end of s1. The loop body is empty
                                ' because ReadByte itself moves the position forward.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already present and must not be added again.
                                If (s1.Position = s1.Length) Then
                                    ' The complex type returned here is the same as on the normal
                                    ' path. The only difference is that xs is left unchanged.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed even when an early Return leaves the loop from
                        ' inside the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This runs when no byte-identical schema was found, including when the set held
                ' other schemas for the same namespace that differed.
                xs.Add(dsSchema)
                ' The returned complex type does not depend on which branch ran. The schema set is
                ' the only thing this method changes.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionMstHstSelectBndSPMatDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectBndSPMatRow)
            
            ''' <summary>
            ''' Each private field backs the matching read-only Column property below. The
            ''' properties return the field as it stands and assign nothing themselves.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Like every column field here, this one starts as Nothing, the default for a
            ''' reference field. Its property returns that value until the field is assigned.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnDevCostFC As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnBookValue As Global.System.Data.DataColumn
            
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnRefMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            Private columnExchgRate As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnDRGainsStock As Global.System.Data.DataColumn
            
            Private columnCRGainsStock As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            Private columnDRGainsExchg As Global.System.Data.DataColumn
            
            Private columnCRGainsExchg As Global.System.Data.DataColumn
            
            Private columnTIncome As Global.System.Data.DataColumn
            
            Private columnTRealisedGain As Global.System.Data.DataColumn
            
            Private columnTRealisedGainFX As Global.System.Data.DataColumn
            
            Private columnTUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnTUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            Private columnValGains As Global.System.Data.DataColumn
            
            Private columnCheckValReturn As Global.System.Data.DataColumn
            
            Private columnRatio As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnValueYTM As Global.System.Data.DataColumn
            
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnDRAccruedInt As Global.System.Data.DataColumn
            
            Private columnCRAccruedInt As Global.System.Data.DataColumn
            
            Private columnAmortAccreation As Global.System.Data.DataColumn
            
            Private columnDRAmortAccre As Global.System.Data.DataColumn
            
            Private columnCRAmortAccre As Global.System.Data.DataColumn
            
            Private columnDiminution As Global.System.Data.DataColumn
            
            Private columnDRDiminution As Global.System.Data.DataColumn
            
            Private columnCRDiminution As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnqIntSector As Global.System.Data.DataColumn
            
            Private columnqRank As Global.System.Data.DataColumn
            
            Private columnBoard As Global.System.Data.DataColumn
            
            Private columnCloseCycle As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnBndCalc_c As Global.System.Data.DataColumn
            
            Private columnExFaceValue As Global.System.Data.DataColumn
            
            Private columnExPreAcq As Global.System.Data.DataColumn
            
            Private columnExPreAcqSC As Global.System.Data.DataColumn
            
            Private columnPreAcqSC As Global.System.Data.DataColumn
            
            Private columnTestValue As Global.System.Data.DataColumn
            
            Private columnvaHedgeTagKey As Global.System.Data.DataColumn
            
            Private columniMultiEvtFlag As Global.System.Data.DataColumn
            
            Private columnfPriceMultiple As Global.System.Data.DataColumn
            
            Private columnfRefPrice As Global.System.Data.DataColumn
            
            Private columniDelta As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnExpr1 As Global.System.Data.DataColumn
            
            Private columnCouponNo As Global.System.Data.DataColumn
            
            Private columnCouponDate As Global.System.Data.DataColumn
            
            Private columnCouponRate As Global.System.Data.DataColumn
            
            Private columnFaceValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The parameterless constructor builds the table's structure itself through InitClass.
            ''' The serialization constructor below instead restores the structure from serialized
            ''' data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TypedTableBase's parameterless constructor creates an empty table. The name and
                ' the structure are supplied after it returns.
                MyBase.New
                ' TableName is the key by which a DataSet's Tables collection finds this table,
                ' and the element name used for its rows in XML. Any code that looks the table up
                ' by name depends on this exact string.
                Me.TableName = "pLorvoVexPositionMstHstSelectBndSPMat"
                ' Setup runs between BeginInit and EndInit, so the table treats it as one
                ' initialization phase. The table name is assigned before that phase begins.
                Me.BeginInit
                ' InitClass runs after TableName is set, so anything it does can already see the
                ' table's name.
                Me.InitClass
                ' If InitClass threw, EndInit would not run. The exception would then leave the
                ' constructor, and no half-built table would reach a caller.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Being Friend, this constructor can only be called from inside the same assembly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Only table-level settings are copied here. No columns or rows are taken from the
                ' passed table.
                MyBase.New
                ' TableName is copied without any comparison, because a name is not inherited from
                ' the dataset the way the next three settings are.
                Me.TableName = table.TableName
                ' Each setting is copied only when it differs from the owning dataset's value.
                ' Matching values stay inherited and keep following the dataset. table must belong
                ' to a DataSet, because table.DataSet is read here without a check.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' For example, if the dataset has CaseSensitive False and the passed table has
                    ' True, the values differ, so True is set here explicitly. Had both been
                    ' False, nothing would be set and the value would be left to inheritance.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two culture objects with the same
                ' name count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Locale decides the culture rules for string comparison and sorting inside
                    ' the table, for example in Select and in sort orders.
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Namespace is used when the table is written to or read from XML. Copying a
                    ' differing value keeps this table's elements in the same XML namespace as
                    ' those of the passed table.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above, which are copied only when they differ.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only reserves room for that many rows at the start. It does not
                ' limit how many rows the table can hold.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' This is the serialization constructor. The base constructor restores the table from
            ''' the serialized data, and then only InitVars runs. Unlike the public constructor,
            ''' InitClass is not called here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base DataTable constructor reads the table back from info, including its
                ' columns and rows.
                MyBase.New(info, context)
                ' InitVars runs after the base constructor, once the restored columns exist, so
                ' anything it reads from the table sees the deserialized structure.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The Column properties expose the DataColumn objects, not row values. They can serve
            ''' as keys for row indexers, expressions and relations.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Passing the column object to a row indexer, as in
                    ' row(table.qMasterFlagColumn), skips the lookup by name that a string key
                    ' needs. It also turns a renamed property into a compile error rather than a
                    ' run-time failure.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    ' For a RowFilter, Select or Sort string, take the name from
                    ' HistoryDateColumn.ColumnName rather than writing a literal, so the
                    ' expression follows the column's actual name.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    ' The same DataColumn object is returned on every read as long as the field is
                    ' unchanged, so columns can be compared by reference.
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' Values read through the column come back as Object. Where the column allows
                    ' nulls, a missing value is DBNull.Value rather than Nothing, so test for it
                    ' before converting.
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    ' The column's DataType reports the .NET type its values are stored as. Check
                    ' it rather than assuming a type from the column's name.
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Ordinal gives the column's position in Columns. An indexer given that
                    ' integer is another way to reach the value without a name lookup.
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Reading the property only returns the column and touches no row, so it is
                    ' cheap to call inside loops.
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' The returned column can be passed where a DataColumn is expected, for
                    ' example when building a DataRelation or a UniqueConstraint.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' A specific version of a value can be read through the column object, as in
                    ' row(column, DataRowVersion.Original). This is how the values of a deleted
                    ' row stay reachable.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Changing a setting such as ReadOnly or AllowDBNull on the returned column
                    ' changes the schema for every row, because the table holds this same object.
                    Return Me.columnParcelID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    ' If the column has an Expression, the table computes its values, and they
                    ' cannot be set through a row.
                    Return Me.columnUnitFaceValue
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
                    ' Assigning a value through the column object is checked the same way as
                    ' assigning by name. Type conversion and AllowDBNull are enforced when the
                    ' value is set.
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    ' A DataView's Sort string can name this column through ColumnName. To sort by
                    ' several columns, join their names with commas.
                    Return Me.columnBookValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    ' Totals over the column can be computed with the table's Compute method,
                    ' using the column's ColumnName inside the aggregate expression.
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TIncomeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTIncome
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting the column's DefaultValue makes each row that NewRow creates start
                    ' with that value in this column.
                    Return Me.columnTRealisedGain
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainFXColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTRealisedGainFX
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTUnrealisedGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTUnrealisedGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
                Get
                    ' Caption defaults to ColumnName and is what bound grids usually show as the
                    ' header. Changing it leaves the name used in expressions unchanged.
                    Return Me.columnRatio
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    ' MaxLength applies only to string columns and is -1 when no limit is set.
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    ' When Unique is set to True on this column, the table rejects a second row
                    ' that holds the same value in it.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
                Get
                    ' The column's Table property points back at this table instance. Code that
                    ' holds only the column can use it to find the table the column came from.
                    Return Me.columnqRank
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events carry the bond position row type. Handlers attached here receive
            ''' the row already cast.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectBndSPMatRowChanging As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
            
            ''' <summary>
            ''' All four events share one delegate type, so a single handler method with that
            ''' signature can be attached to several of them with AddHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectBndSPMatRowChanged As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectBndSPMatRowDeleting As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers are added to and removed from this event independently of the other three.
            ''' Detaching one leaves the others' subscriptions untouched.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectBndSPMatRowDeleted As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
