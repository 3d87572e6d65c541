Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
            
            ''' <summary>
            ''' Returns the XML schema type for this table and makes sure the dataset's schema is in
            ''' xs. The schema is added only when xs holds no byte-identical schema with the same
            ''' target namespace. The returned complex type allows an optional, repeatable run of
            ''' XML Schema elements, then one element from the diffgram namespace. It also carries
            ''' two attributes fixed to the dataset namespace and to this class name. xs is changed
            ''' as a side effect, while the returned type itself is never put into xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Both exits of the method return this object. Its attributes and particle are
                ' filled in below, and the object does not depend on which branch of the schema
                ' comparison runs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                ' An XmlSchemaSequence requires its items in the order they are added, so the
                ' order of the two Add calls below is the order the wildcards must be matched in.
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is built on every call only to read its namespace and
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First wildcard. With the MinOccurs and MaxOccurs set below, it matches zero or
                ' more elements from the XML Schema namespace named on the next line.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' This is the W3C XML Schema namespace, so this wildcard accepts schema elements
                ' and nothing from other namespaces.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A minimum of zero means content with no XML Schema elements at all still
                ' satisfies this first part of the sequence.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny represents an unbounded maxOccurs, so the
                ' inline schema part may appear zero or more times.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates the matched content only where a schema for it is
                ' available and accepts it otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' Added first, so matching content must present these elements ahead of the
                ' diffgram element.
                sequence.Items.Add(any1)
                ' Second wildcard, matched after the first. Unlike the first it is required, and
                ' it cannot repeat.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' This is the namespace of the DataSet diffgram format, so only an element from
                ' that namespace fits this position.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of one, so exactly one element from the
                ' diffgram namespace is expected.
                any2.MinOccurs = New Decimal(1)
                ' Lax again, so diffgram content is checked against a schema only where one is
                ' available and is accepted otherwise.
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' Appended second, which makes it the last particle of the sequence.
                sequence.Items.Add(any2)
                ' Attributes go on the complex type itself rather than into the sequence, so they
                ' describe the element and not its children.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The namespace attribute is fixed to the dataset's own namespace, tying the table
                ' type to the dataset schema added to xs.
                attribute1.FixedValue = ds.Namespace
                ' Unlike the wildcards, this attribute constrains a value rather than an element,
                ' and any other value for it fails the fixed-value check.
                type.Attributes.Add(attribute1)
                ' Second and last attribute on the type. Its fixed value names the table class.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed value must equal the class name, so renaming the table class requires
                ' changing this string too.
                attribute2.FixedValue = "pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable"
                ' After this line the type carries exactly two attributes, namespace and
                ' tableTypeName.
                type.Attributes.Add(attribute2)
                ' The sequence becomes the type's content model only here, after both wildcards
                ' are already in it.
                type.Particle = sequence
                ' Fetched once, this schema serves two purposes. It supplies the bytes compared
                ' against the schemas in xs, and it is the object added to xs at the end when no
                ' match is found.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set holds nothing for this namespace, the comparison is skipped and the
                ' schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 will hold the dataset schema, written once and compared against every
                    ' candidate in turn.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    ' s2 holds only the candidate currently being compared and is refilled on each
                    ' pass.
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    ' Both streams exist before Try begins, so the Finally block can close them
                    ' however the block is left.
                    Try 
                        ' Reassigned from the enumerator on each pass. After the loop it still
                        ' refers to the last candidate, but nothing reads it there.
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Written outside the loop because the dataset schema does not change
                        ' while candidates are compared. This leaves s1's length fixed for every
                        ' length test.
                        dsSchema.Write(s1)
                        ' Only schemas that share the dataset's target namespace are compared;
                        ' schemas in other namespaces in xs are not looked at.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        ' xs.Contains has already returned True for this namespace, so the loop is
                        ' expected to see at least one schema. If every candidate fails to match,
                        ' control falls through to the Add call below.
                        Do While schemas.MoveNext
                            ' The collection from XmlSchemaSet.Schemas holds XmlSchema objects, so
                            ' the cast matches the element type of that collection.
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate schema, so it is truncated first;
                            ' without this, bytes from the previous candidate would remain and
                            ' change its length.
                            s2.SetLength(0)
                            ' The candidate is written with the same XmlSchema.Write call used for
                            ' the dataset schema, so both sides are turned into bytes the same way
                            ' before they are compared.
                            schema.Write(s2)
                            ' Streams of different lengths are never read, so a candidate schema
                            ' is skipped as soon as its written size differs, for example 4,096
                            ' bytes against 4,100.
                            If (s1.Length = s2.Length) Then
                                ' Writing leaves both streams positioned at their end, so they are
                                ' rewound before the byte comparison.
                                s1.Position = 0
                                ' For example, two 4,096-byte streams that first differ at index 9
                                ' stop the loop after ten reads with s1 at position 10, so the
                                ' candidate is not a match. Identical streams leave s1 at position
                                ' 4,096. Two empty streams count as a match at once, because the
                                ' position already equals the length.
                                s2.Position = 0
                                
                                ' The loop has no body because the condition does the work: each
                                ' test reads one byte from each stream, so both positions advance
                                ' together and the loop stops at the end of s1 or at the first
                                ' pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match with the schema
                                ' already in the set, and the method stops without adding
                                ' anything.
                                If (s1.Position = s1.Length) Then
                                    ' Returning here leaves xs unchanged, so the set does not get
                                    ' a second copy of a schema it already holds; the Finally
                                    ' block still closes both streams on this path.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Close runs in Finally so both memory streams are released on the early
                        ' return as well as on normal exit or an exception.
                        If (Not (s1) Is Nothing) Then
                            ' Closes the stream holding the dataset schema bytes. This happens
                            ' once per call, on whichever path leaves the Try block.
                            s1.Close
                        End If
                        ' s2 gets the same treatment as s1, so neither stream is left open after
                        ' the method returns or throws.
                        If (Not (s2) Is Nothing) Then
                            ' Closes the candidate stream last. Nothing reads from either stream
                            ' after this point.
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with this target namespace is in the set or none of them
                ' matched, so the dataset schema is added only in those cases.
                xs.Add(dsSchema)
                ' The same complex type is returned whether or not the schema was added, so the
                ' caller cannot tell from the result which path ran; only the contents of xs
                ' differ.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexSettTranDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettTranRow)
            
            ''' <summary>
            ''' Each column property below returns one of these fields as it is; a field that has
            ''' not been assigned yields Nothing.
            ''' </summary>
            Private columnqSettleID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Read only through qSubSettleIDColumn. Like every column field in this class it is
            ''' private, so outside code reaches it only through that property.
            ''' </summary>
            Private columnqSubSettleID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The fields follow the same order as the properties further down, so each field's
            ''' getter sits at the matching position in that list.
            ''' </summary>
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnAccDate As Global.System.Data.DataColumn
            
            Private columnRevDate As Global.System.Data.DataColumn
            
            Private columnqEventTrxID As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnqPaymentModeID As Global.System.Data.DataColumn
            
            Private columnSettleBankAcc As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Backs BankedAmtColumn. The field holds the column object itself, and any values live
            ''' in the table's rows, not here.
            ''' </summary>
            Private columnBankedAmt As Global.System.Data.DataColumn
            
            Private columnBankGL As Global.System.Data.DataColumn
            
            Private columnSettleAmt As Global.System.Data.DataColumn
            
            Private columnSettleGL As Global.System.Data.DataColumn
            
            Private columnFXGainsAmt As Global.System.Data.DataColumn
            
            Private columnFXGainsGL As Global.System.Data.DataColumn
            
            Private columnFCSettAmt As Global.System.Data.DataColumn
            
            Private columnFCSettGL As Global.System.Data.DataColumn
            
            Private columnFCSettCostAmt As Global.System.Data.DataColumn
            
            Private columnFCSettCostGL As Global.System.Data.DataColumn
            
            Private columnPaymentRef As Global.System.Data.DataColumn
            
            Private columnVoucherNo As Global.System.Data.DataColumn
            
            Private columnTrialBalanceRef As Global.System.Data.DataColumn
            
            Private columnReversalFlag As Global.System.Data.DataColumn
            
            Private columnRoundAdj As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' SettleID is a separate field from qSettleID at the top of the list. Each has its own
            ''' property, and the two are not aliases of one another.
            ''' </summary>
            Private columnSettleID As Global.System.Data.DataColumn
            
            Private columnSettleGroup As Global.System.Data.DataColumn
            
            Private columnqVoucherID As Global.System.Data.DataColumn
            
            Private columnMasterBuyID As Global.System.Data.DataColumn
            
            Private columnqTranMethod As Global.System.Data.DataColumn
            
            Private columnqCDSAcc As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnPayDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            Private columnTranPrice As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The lower-case prefix is part of the name as written. The matching property is
            ''' fTranRefPriceColumn.
            ''' </summary>
            Private columnfTranRefPrice As Global.System.Data.DataColumn
            
            Private columnWSPrice As Global.System.Data.DataColumn
            
            Private columnWSYTM As Global.System.Data.DataColumn
            
            Private columnWSProfit As Global.System.Data.DataColumn
            
            Private columnWSSettledValue As Global.System.Data.DataColumn
            
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnPaymentEntity As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnContractNote As Global.System.Data.DataColumn
            
            Private columnExchgRateSF As Global.System.Data.DataColumn
            
            Private columnTranYTM As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCummFV As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnCummCost As Global.System.Data.DataColumn
            
            Private columnSCGrossProceed As Global.System.Data.DataColumn
            
            Private columnTranSCControl As Global.System.Data.DataColumn
            
            Private columnAccSCControl As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Last column field in the class. Its getter, SCNetProceedColumn, is likewise the last
            ''' property.
            ''' </summary>
            Private columnSCNetProceed As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Default constructor: produces a table that belongs to no dataset yet. Its column
            ''' setup comes from InitClass rather than from a source table, as it does in the Friend
            ''' constructor below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor must come first in a Visual Basic constructor. It leaves an
                ' empty typed table that the following lines then name and set up.
                MyBase.New
                ' The table name is set before InitClass runs, so any setup done there sees the
                ' final name.
                Me.TableName = "pLorvoVexSettTran"
                ' BeginInit and EndInit bracket InitClass so that its setup is completed as one
                ' initialization step when EndInit runs.
                Me.BeginInit
                ' InitClass runs only on this path. The copy-style and serialization constructors
                ' below do not call it.
                Me.InitClass
                ' Closes the bracket opened by BeginInit on this same instance, immediately after
                ' InitClass.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a table from an existing DataTable by taking its name and a handful of
            ''' settings. Nothing in this body reads the source table's columns or rows. Being
            ''' Friend, it can be called only from code in the same assembly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' As in the other constructors, the base call comes first, so the assignments
                ' below act on an already constructed table.
                MyBase.New
                ' The name is copied with no comparison, so the new table always carries the
                ' source table's name.
                Me.TableName = table.TableName
                ' Settings are copied only where the source table differs from its dataset, so in
                ' all other cases this table keeps following the dataset defaults. The source
                ' table must belong to a dataset; with no dataset, these comparisons throw a
                ' NullReferenceException.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' For example, a source table with CaseSensitive True in a dataset with False
                    ' gets True copied here. If both are True, the property is not set on this
                    ' path.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two cultures that produce the same
                ' text count as equal and the locale is not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' When the string forms differ, the CultureInfo object itself is assigned, not
                    ' its string form.
                    Me.Locale = table.Locale
                End If
                ' Namespaces are compared as plain strings, so a difference in case alone counts
                ' as different and the value is copied.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' The copied namespace belongs to this table only, and the dataset's own
                    ' namespace is left untouched.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whatever their values, unlike the three
                ' settings above.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only reserves starting room for rows. No rows are copied from
                ' the source table here.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Serialization constructor: rebuilds the table from SerializationInfo. Being
            ''' Protected, it is reachable from this class, derived classes and the serialization
            ''' machinery, not from ordinary callers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from serialized state, so InitClass is
                ' not called here; InitVars runs only after that state is in place.
                MyBase.New(info, context)
                ' InitVars is the only step after the base restore. It cannot move earlier,
                ' because Visual Basic requires MyBase.New to be the constructor's first
                ' statement.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These properties return the DataColumn object, not a value from any row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSettleIDColumn() As Global.System.Data.DataColumn
                Get
                    ' The returned object can index a row directly, as in
                    ' row(table.qSettleIDColumn), which avoids looking the column up by a name
                    ' string.
                    Return Me.columnqSettleID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSubSettleIDColumn() As Global.System.Data.DataColumn
                Get
                    ' The same column instance comes back on every call as long as the field is
                    ' not reassigned, so it can be cached by callers.
                    Return Me.columnqSubSettleID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
                Get
                    ' This can be passed to DataRow.IsNull to test a row for DBNull before reading
                    ' its SettleDate value.
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
                Get
                    ' The property has no setter, so the column reference can change only from
                    ' inside this class.
                    Return Me.columnAccDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RevDateColumn() As Global.System.Data.DataColumn
                Get
                    ' The ColumnName of the returned column supplies the name for string-based
                    ' APIs such as DataTable.Select filters.
                    Return Me.columnRevDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    ' Columns.IndexOf with this object gives the column's ordinal in this table.
                    Return Me.columnRemarks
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
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Only the reference is read-only. Settings on the returned DataColumn, such
                    ' as Caption or DefaultValue, can still be changed, and such a change applies
                    ' to the whole table.
                    Return Me.columnqCurrencyCode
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
            Public ReadOnly Property qPaymentModeIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqPaymentModeID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleBankAccColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleBankAcc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankedAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' Like every getter in this class, it reads a field and does no lookup in the
                    ' Columns collection.
                    Return Me.columnBankedAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' Can be passed to DataRow.IsNull to test a row for DBNull before reading its
                    ' SettleAmt value.
                    Return Me.columnSettleAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXGainsAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFXGainsAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXGainsGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFXGainsGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCSettAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' Indexing a row with this column reads or writes FCSettAmt in that row, with
                    ' the same results as using the column's name.
                    Return Me.columnFCSettAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCSettGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFCSettGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCSettCostAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFCSettCostAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCSettCostGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFCSettCostGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentRefColumn() As Global.System.Data.DataColumn
                Get
                    ' The returned object can index a row directly, as in
                    ' row(table.PaymentRefColumn), which avoids looking the column up by a name
                    ' string.
                    Return Me.columnPaymentRef
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VoucherNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnVoucherNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrialBalanceRefColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrialBalanceRef
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Can be passed to DataRow.IsNull to test a row for DBNull before reading its
                    ' ReversalFlag value.
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RoundAdjColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRoundAdj
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    ' Like the other getters, it returns the stored reference unchanged and
                    ' creates nothing on each call.
                    Return Me.columnKeyInBy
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
            Public ReadOnly Property SettleIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the SettleID column, which is distinct from the column returned by
                    ' qSettleIDColumn near the top of the list.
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
                    ' The ColumnName of this column gives the name to use where only strings are
                    ' accepted, such as a DataView sort expression.
                    Return Me.columnqTranMethod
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
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Can be passed to DataRow.IsNull to test a row for DBNull before reading its
                    ' PayDate value.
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
            Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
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
                    ' The lower-case prefix in the property name matches the field it returns.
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
                    ' The returned object can index a row directly, as in
                    ' row(table.WSSettledValueColumn), which avoids looking the column up by a
                    ' name string.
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
                    ' Columns.IndexOf with this object gives the qStockCode column's ordinal in
                    ' this table.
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
                    ' Only the reference is read-only. Settings on the returned DataColumn, such
                    ' as Caption, can still be changed, and the change affects the whole table.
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
                    ' Can be passed to DataRow.IsNull to test a row for DBNull before reading its
                    ' CummCost value.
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
                    ' Last column getter of the class, paired with the last field in the list
                    ' above.
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
