' Typed DataSet members for two agent tables: a row-removal helper and an XML schema provider for
' the _AgentOverrideHistory table, and the columns, constructors, accessors and change events of
' the _AgentCalsavo table. GetTypedTableSchema builds a complex type that wraps an optional inline
' XSD followed by one diffgram element. It adds the DataSet's own schema to the caller's
' XmlSchemaSet only when no byte-identical copy is already registered under the same target
' namespace. _AgentCalsavoDataTable holds one private DataColumn field per column, each handed out
' through a read-only ...Column property, and its rows are reached through Count and the default
' Item indexer. Its public constructor sets the table up with BeginInit, InitClass and EndInit in
' that order, while the serialization constructor lets the base restore state before InitVars
' runs.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AgentOverrideHistoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AgentOverrideHistoryRow)
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted.
        ''' The row therefore leaves no pending delete behind for a later update of the data source.
        ''' The row's own Delete method is the call that keeps such a change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_AgentOverrideHistoryRow(ByVal row As _AgentOverrideHistoryRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema-provider method for XML serialization. It returns the complex type that describes
        ''' one serialized table and, as a side effect, makes sure xs holds the DataSet schema. A
        ''' second call with the same set finds the copy that the first call added, as long as both
        ''' serializations come out byte for byte the same, so the set does not grow on repeated
        ''' calls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type is filled in piece by piece: two fixed attributes now, and the
            ' sequence of wildcards as its particle once both wildcards exist.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            ' The sequence is what puts the two wildcard elements in a fixed order inside the
            ' type.
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProAgyBo is built only to read its Namespace and its serializable schema; it
            ' is neither returned nor kept.
            Dim ds As DsProAgyBo = New DsProAgyBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts elements from the XML Schema namespace, which covers an
            ' inline XSD written ahead of the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the inline schema optional and
            ' unbounded; the schema object model uses Decimal.MaxValue to express "unbounded".
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates those elements only where a matching declaration is
            ' available and otherwise lets them through unchecked.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard covers the diffgram namespace. MinOccurs is 1 and MaxOccurs
            ' keeps its default of 1, so exactly one diffgram element must follow the optional
            ' schema.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            ' Item order in an xs:sequence is significant: the schema wildcard was added first, so
            ' it must come before the diffgram. Swapping the two Add calls would describe the
            ' elements in the opposite order.
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue pins the attribute to the DataSet's Namespace, so a document that carries
            ' any other namespace value does not validate against this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The fixed tableTypeName is the class name written as a literal string. Renaming the
            ' class without changing this string leaves the schema naming the old type.
            attribute2.FixedValue = "_AgentOverrideHistoryDataTable"
            type.Attributes.Add(attribute2)
            ' From here on the returned type is complete; the remaining steps only decide whether
            ' xs gains a schema.
            type.Particle = sequence
            ' GetSchemaSerializable gives the whole DataSet schema, and its TargetNamespace is the
            ' key used to look for an existing copy in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas under the same target namespace are candidates for comparison. If xs
            ' has none, control goes straight to adding dsSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' These are two in-memory buffers: s1 holds the serialized dsSchema once, and s2
                ' is refilled for each candidate.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written only once, before the loop, so each candidate costs one
                    ' write into s2 plus a byte scan.
                    dsSchema.Write(s1)
                    ' xs.Schemas with a namespace returns every schema registered for it. The loop
                    ' tries them in enumeration order and returns at the first one judged
                    ' identical.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 and pulls its Position back to 0, so bytes left
                        ' from a longer earlier candidate cannot pad out the next one.
                        s2.SetLength(0)
                        ' The candidate is serialized the same way as dsSchema, which is what lets
                        ' a byte comparison stand for equality. Schemas that are equivalent but
                        ' serialize differently still count as different, and the DataSet schema
                        ' then gets added.
                        schema.Write(s2)
                        ' Unequal lengths rule a candidate out without reading any bytes; for
                        ' example, a 4,000-byte dsSchema is never scanned against a 3,999-byte
                        ' candidate.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves both streams positioned at their ends, so both are
                            ' rewound before the scan.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty and all the work happens in the condition.
                            ' Each pass reads one byte from each stream, and AndAlso stops the
                            ' scan at the end of s1 before it reads again. A mismatch at an
                            ' earlier byte ends the loop with s1.Position short of Length: for two
                            ' 5-byte streams that differ at the second byte, the loop exits with
                            ' Position 2, not 5, and the candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match. The schema is already in
                            ' xs, so the type is returned without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                ' Returning from inside Try still runs the Finally block, so both
                                ' streams are closed on this early exit too.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path out of the Try: a match,
                    ' a loop that ends without one, or an exception from Write or the enumerator.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when xs had no schema under the target namespace, or when none of
            ' its candidates matched byte for byte. The DataSet schema is then added as a new
            ' entry for that namespace.
            xs.Add(dsSchema)
            ' The same type object is returned on both paths; only the contents of xs differ.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _AgentCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AgentCalsavoRow)
        
        ''' <summary>
        ''' Each column... field holds the DataColumn that the matching ...Column property below
        ''' returns. The property hands the field back as it is, so it yields Nothing whenever the
        ''' field has not been assigned.
        ''' </summary>
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnqAgentComCategory As Global.System.Data.DataColumn
        
        Private columnqAgentType As Global.System.Data.DataColumn
        
        Private columnqAgencyCode As Global.System.Data.DataColumn
        
        Private columnqBranchCode As Global.System.Data.DataColumn
        
        Private columnqAccessAgent As Global.System.Data.DataColumn
        
        Private columnqAgentGroup As Global.System.Data.DataColumn
        
        Private columnSalutation As Global.System.Data.DataColumn
        
        Private columnAgentName As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnTerminationDate As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnReferralType As Global.System.Data.DataColumn
        
        Private columnLeader As Global.System.Data.DataColumn
        
        Private columnIncorporationNo As Global.System.Data.DataColumn
        
        Private columnIndTINNo As Global.System.Data.DataColumn
        
        Private columnCompTINNo As Global.System.Data.DataColumn
        
        Private columnContactPerson As Global.System.Data.DataColumn
        
        Private columnDesignation As Global.System.Data.DataColumn
        
        Private columnEmployerName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Each address line is its own column with no shared array. EmployerBusinessAddress has
        ''' numbered columns up to 4, while Address and MailAddress each run up to 5.
        ''' </summary>
        Private columnEmployerBusinessAddress As Global.System.Data.DataColumn
        
        Private columnEmployerBusinessAddress2 As Global.System.Data.DataColumn
        
        Private columnEmployerBusinessAddress3 As Global.System.Data.DataColumn
        
        Private columnEmployerBusinessAddress4 As Global.System.Data.DataColumn
        
        Private columnEmployerContact As Global.System.Data.DataColumn
        
        Private columnICNumber As Global.System.Data.DataColumn
        
        Private columnDOB As Global.System.Data.DataColumn
        
        Private columnRace As Global.System.Data.DataColumn
        
        Private columnBumi As Global.System.Data.DataColumn
        
        Private columnSex As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnMobile As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnSecContactPerson As Global.System.Data.DataColumn
        
        Private columnSecDesignation As Global.System.Data.DataColumn
        
        Private columnSecICNumber As Global.System.Data.DataColumn
        
        Private columnSecTel As Global.System.Data.DataColumn
        
        Private columnSecMobile As Global.System.Data.DataColumn
        
        Private columnSecEmail As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnMailAddress As Global.System.Data.DataColumn
        
        Private columnAddress2 As Global.System.Data.DataColumn
        
        Private columnAddress3 As Global.System.Data.DataColumn
        
        Private columnAddress4 As Global.System.Data.DataColumn
        
        Private columnAddress5 As Global.System.Data.DataColumn
        
        Private columnMailAddress2 As Global.System.Data.DataColumn
        
        Private columnMailAddress3 As Global.System.Data.DataColumn
        
        Private columnMailAddress4 As Global.System.Data.DataColumn
        
        Private columnMailAddress5 As Global.System.Data.DataColumn
        
        Private columnRecruiter As Global.System.Data.DataColumn
        
        Private columnUpline As Global.System.Data.DataColumn
        
        Private columnRank As Global.System.Data.DataColumn
        
        Private columnTrailerFlag As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BankAccount1 and BankAccount2 are two separate columns, not a list, and each has its own
        ''' field and property.
        ''' </summary>
        Private columnBankAccount1 As Global.System.Data.DataColumn
        
        Private columnBankAccount2 As Global.System.Data.DataColumn
        
        Private columnGSTRegNo As Global.System.Data.DataColumn
        
        Private columnGSTRegDate As Global.System.Data.DataColumn
        
        Private columnCrSettlementLag As Global.System.Data.DataColumn
        
        Private columnSubAgentType As Global.System.Data.DataColumn
        
        Private columnqCompanyID As Global.System.Data.DataColumn
        
        Private columnFXSource As Global.System.Data.DataColumn
        
        Private columnSuspendPaymentFlag As Global.System.Data.DataColumn
        
        Private columnWithholdingTaxFlag As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table with its own settings, not copied from another table. This is the
        ''' constructor to use when the table is created on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Creates an empty table named "_AgentCalsavo". TableName is also the element name for its
            ' rows in XML, so changing it changes the wire format.
            MyBase.New
            Me.TableName = "_AgentCalsavo"
            ' BeginInit and EndInit bracket InitClass as a DataTable initialization block, so work
            ' the table defers during initialization is completed in EndInit, after InitClass has
            ' run.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing DataTable that belongs to a DataSet; it
        ''' copies no columns and no rows. table.DataSet must not be Nothing, or the comparisons
        ''' below throw a NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' TableName is copied as it is, so this instance keeps the source's name rather than
            ' "_AgentCalsavo".
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. A value equal to the DataSet's is left unset here, so this
            ' table keeps taking that setting from whichever DataSet it ends up in.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, an en-US table in an
            ' en-US DataSet copies nothing, while an fr-FR table in that DataSet sets Locale to
            ' fr-FR.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule; a source table that inherits its DataSet's
            ' namespace leaves this table inheriting as well.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison against the DataSet.
            Me.Prefix = table.Prefix
            ' MinimumCapacity only presizes row storage and does not cap how many rows the table
            ' can hold.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The ...Column properties give typed access to the DataColumn objects wherever a
        ''' DataColumn is accepted, such as row indexers, relations and column expressions. A
        ''' misspelled property name then fails at compile time instead of at run time, as a
        ''' misspelled column-name string would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentComCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentComCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBranchCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBranchCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAccessAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAccessAgent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SalutationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalutation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgentName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TerminationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminationDate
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
        Public ReadOnly Property ReferralTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferralType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncorporationNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncorporationNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IndTINNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndTINNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompTINNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompTINNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DesignationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerBusinessAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerBusinessAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerBusinessAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerBusinessAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerBusinessAddress3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerBusinessAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerBusinessAddress4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerBusinessAddress4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ICNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BumiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecContactPerson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecDesignationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecDesignation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecICNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecICNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Address3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Address4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Address5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailAddress3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailAddress4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailAddress4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailAddress5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailAddress5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecruiterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecruiter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UplineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrailerFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrailerFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAccount1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccount1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAccount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccount2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTRegNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTRegNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTRegDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTRegDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrSettlementLagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrSettlementLag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubAgentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFXSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SuspendPaymentFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuspendPaymentFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WithholdingTaxFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWithholdingTaxFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Count is Rows.Count, so it includes rows that are marked Deleted but not yet accepted.
        ''' Browsable(false) only hides the property from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based, and an index outside 0 to Count - 1 throws from Rows. The CType
        ''' fails if a row in the collection is not an _AgentCalsavoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentCalsavoRow
            Get
                Return CType(Me.Rows(index),_AgentCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row-change events: handlers are declared with _AgentCalsavoRowChangeEventHandler
        ''' instead of the untyped DataRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentCalsavoRowChanging As _AgentCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' This event is declared with the same typed delegate as _AgentCalsavoRowChanging, so one
        ''' handler method with that signature can be attached to any of the four row events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentCalsavoRowChanged As _AgentCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentCalsavoRowDeleting As _AgentCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Deleting and Deleted use that delegate as well, so code that handles changes and
        ''' deletions can share one handler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentCalsavoRowDeleted As _AgentCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
