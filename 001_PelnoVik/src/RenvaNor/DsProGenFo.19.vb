' Defines parts of the DsProGenFo DataSet: a function that describes the client table's XML shape,
' and a typed table that holds client bank details in sixteen string columns. The bank table
' creates its columns once in InitClass and keeps them in private fields. InitVars rebinds those
' fields by name after cloning or deserialization, so the column properties always point at the
' columns the table really holds. Rows come from NewRow, which the base class routes to
' NewRowFromBuilder, and the typed add, indexer and event members rely on that row type.
' GetTypedTableSchema builds an open complex type and registers the dataset schema in the caller's
' schema set unless a byte comparison finds it already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_MstClient2DataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstClient2Row)
            
            ''' <summary>
            ''' Builds the complex type that describes this table in XML. As a side effect it adds
            ''' the whole DsProGenFo schema to xs, unless the byte comparison below matches a schema
            ''' already held under the same target namespace. The same type object is returned on
            ''' both paths, so callers get an identical result whether or not xs changed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The type has no named elements of its own, only the two wildcards placed in the
                ' sequence and the two fixed attributes added below.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenFo is created only to read its Namespace and its serializable
                ' schema. Nothing else is taken from it.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' so an inline schema may come before the data. With lax processing, those
                ' elements are checked only where a matching declaration is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one element from the diffgram namespace. MaxOccurs
                ' keeps its default of one, so exactly one such element is expected after any
                ' schema elements.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes carry the dataset namespace and the table type name,
                ' which lets a reader tie the XML back to this table class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_MstClient2DataTable"
                type.Attributes.Add(attribute2)
                ' The sequence is attached only after both wildcards are in it, which fixes their
                ' order: schema content first, then the diffgram.
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only when xs already holds schemas under the dataset's
                ' target namespace. Otherwise control falls through and dsSchema is added
                ' directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 receives the serialized dataset schema once, before the loop. Each
                        ' candidate is written into s2, and SetLength(0) empties s2 before every
                        ' write, so bytes left from an earlier, longer candidate cannot change the
                        ' length check.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length difference skips the byte loop for that candidate. For
                            ' example, with s1 at 1200 bytes and s2 at 1180 bytes, nothing is read
                            ' and the next schema is tried.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because Write leaves each position at
                                ' the end of the data just written.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream. The loop stops when
                                ' s1 is exhausted or when the two bytes just read differ, and in
                                ' both cases the positions have already moved past the bytes that
                                ' were read.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The method then
                                ' returns without adding dsSchema, so xs keeps the schema it
                                ' already had.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit: the early
                        ' return, running out of candidates, or an exception thrown while writing
                        ' a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when xs held nothing for the target namespace, or when no
                ' candidate passed the comparison. dsSchema is then added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_MstClntFBankDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstClntFBankRow)
            
            ''' <summary>
            ''' Each column field caches the DataColumn that InitClass creates and InitVars rebinds.
            ''' The typed properties and the typed Row class can then reach a column without a
            ''' lookup by name on every access.
            ''' </summary>
            Private columnclient_code As Global.System.Data.DataColumn
            
            Private columnclient_name As Global.System.Data.DataColumn
            
            Private columncurrency As Global.System.Data.DataColumn
            
            Private columnbank_code As Global.System.Data.DataColumn
            
            Private columnbank_subcode As Global.System.Data.DataColumn
            
            Private columnbank_name As Global.System.Data.DataColumn
            
            Private columnbank_acc As Global.System.Data.DataColumn
            
            Private columnbank_addr1 As Global.System.Data.DataColumn
            
            Private columnbank_addr2 As Global.System.Data.DataColumn
            
            Private columnbank_addr3 As Global.System.Data.DataColumn
            
            Private columnbank_addr4 As Global.System.Data.DataColumn
            
            Private columnbank_addr5 As Global.System.Data.DataColumn
            
            Private columnint_bank_code As Global.System.Data.DataColumn
            
            Private columnint_bank_name As Global.System.Data.DataColumn
            
            Private columnint_bank_acc As Global.System.Data.DataColumn
            
            Private columnOP_ip As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates a table that has its name and all sixteen columns in place. BeginInit and
            ''' EndInit bracket InitClass so the column setup is applied as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "SELDALIX_MstClntFBank"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the table name and the settings that InitClass does not define from an
            ''' existing table, but adds no columns or rows. The column fields stay Nothing until
            ''' InitVars runs. table.DataSet is read without a check, so the source table must
            ''' belong to a DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its DataSet's value. Otherwise this table keeps inheriting the value
                ' from whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names rather than as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns from the serialized data, so only the
            ''' cached fields need rebinding. InitClass must not run here, because adding a column
            ''' whose name already exists would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached field as it stands. After the Friend constructor it is Nothing
            ''' until InitVars has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnclient_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_nameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnclient_name
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property currencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_subcodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_subcode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_nameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_name
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_accColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_acc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_addr1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_addr1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_addr2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_addr2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_addr3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_addr3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_addr4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_addr4
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_addr5Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_addr5
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property int_bank_codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnint_bank_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property int_bank_nameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnint_bank_name
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property int_bank_accColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnint_bank_acc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OP_ipColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOP_ip
                End Get
            End Property
            
            ''' <summary>
            ''' Gives the same number as Rows.Count. Browsable(false) keeps it out of designer
            ''' property lists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstClntFBankRow
                Get
                    ' An index outside 0 to Count - 1 throws. The cast holds because
                    ' NewRowFromBuilder creates every row of this table as
                    ' SELDALIX_MstClntFBankRow.
                    Return CType(Me.Rows(index),SELDALIX_MstClntFBankRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change is applied. The handler receives the row
            ''' already typed, together with the action taken on it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClntFBankRowChanging As SELDALIX_MstClntFBankRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after a row has been added or changed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClntFBankRowChanged As SELDALIX_MstClntFBankRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClntFBankRowDeleting As SELDALIX_MstClntFBankRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after a row has been marked deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClntFBankRowDeleted As SELDALIX_MstClntFBankRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_MstClntFBankRow(ByVal row As SELDALIX_MstClntFBankRow)
                ' The row must not already belong to another table, otherwise Rows.Add throws. It
                ' should come from NewSELDALIX_MstClntFBankRow.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Fills the new row through ItemArray, so the arguments must follow the column order
            ''' set up in InitClass. A Nothing argument leaves its column DBNull. A value longer
            ''' than its column's MaxLength throws before the row is added: for example, currency
            ''' "USDX" has 4 characters against a limit of 3.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_MstClntFBankRow(ByVal client_code As String, ByVal client_name As String, ByVal currency As String, ByVal bank_code As String, ByVal bank_subcode As String, ByVal bank_name As String, ByVal bank_acc As String, ByVal bank_addr1 As String, ByVal bank_addr2 As String, ByVal bank_addr3 As String, ByVal bank_addr4 As String, ByVal bank_addr5 As String, ByVal int_bank_code As String, ByVal int_bank_name As String, ByVal int_bank_acc As String, ByVal OP_ip As String) As SELDALIX_MstClntFBankRow
                Dim rowSELDALIX_MstClntFBankRow As SELDALIX_MstClntFBankRow = CType(Me.NewRow,SELDALIX_MstClntFBankRow)
                Dim columnValuesArray() As Object = New Object() {client_code, client_name, currency, bank_code, bank_subcode, bank_name, bank_acc, bank_addr1, bank_addr2, bank_addr3, bank_addr4, bank_addr5, int_bank_code, int_bank_name, int_bank_acc, OP_ip}
                rowSELDALIX_MstClntFBankRow.ItemArray = columnValuesArray
                ' Adding the row raises the changing and changed events with action Add, so
                ' handlers see the row as filled in the step before.
                Me.Rows.Add(rowSELDALIX_MstClntFBankRow)
                Return rowSELDALIX_MstClntFBankRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The result of the base Clone has this class's type because of CreateInstance. It
                ' has the same columns as this table and no rows.
                Dim cln As SELDALIX_MstClntFBankDataTable = CType(MyBase.Clone,SELDALIX_MstClntFBankDataTable)
                ' InitVars points the clone's cached fields at the clone's own columns by name.
                ' Without it, the column properties would not match the columns the clone holds.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base-class copies come back as SELDALIX_MstClntFBankDataTable, so the cast in
                ' Clone holds.
                Return New SELDALIX_MstClntFBankDataTable()
            End Function
            
            ''' <summary>
            ''' A lookup by a name that does not exist returns Nothing, so a column that is renamed
            ''' or missing leaves its field Nothing instead of throwing. The names here must stay in
            ''' step with those used in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnclient_code = MyBase.Columns("client_code")
                Me.columnclient_name = MyBase.Columns("client_name")
                Me.columncurrency = MyBase.Columns("currency")
                Me.columnbank_code = MyBase.Columns("bank_code")
                Me.columnbank_subcode = MyBase.Columns("bank_subcode")
                Me.columnbank_name = MyBase.Columns("bank_name")
                Me.columnbank_acc = MyBase.Columns("bank_acc")
                Me.columnbank_addr1 = MyBase.Columns("bank_addr1")
                Me.columnbank_addr2 = MyBase.Columns("bank_addr2")
                Me.columnbank_addr3 = MyBase.Columns("bank_addr3")
                Me.columnbank_addr4 = MyBase.Columns("bank_addr4")
                Me.columnbank_addr5 = MyBase.Columns("bank_addr5")
                Me.columnint_bank_code = MyBase.Columns("int_bank_code")
                Me.columnint_bank_name = MyBase.Columns("int_bank_name")
                Me.columnint_bank_acc = MyBase.Columns("int_bank_acc")
                Me.columnOP_ip = MyBase.Columns("OP_ip")
            End Sub
            
            ''' <summary>
            ''' The order of the Add calls fixes the column ordinals from 0 (client_code) to 15
            ''' (OP_ip), and the ItemArray in AddSELDALIX_MstClntFBankRow depends on that order.
            ''' Every column is a String with no expression, is written as an XML element, and
            ''' allows DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnclient_code = New Global.System.Data.DataColumn("client_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_code)
                Me.columnclient_name = New Global.System.Data.DataColumn("client_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_name)
                Me.columncurrency = New Global.System.Data.DataColumn("currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency)
                Me.columnbank_code = New Global.System.Data.DataColumn("bank_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_code)
                Me.columnbank_subcode = New Global.System.Data.DataColumn("bank_subcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_subcode)
                Me.columnbank_name = New Global.System.Data.DataColumn("bank_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_name)
                Me.columnbank_acc = New Global.System.Data.DataColumn("bank_acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_acc)
                Me.columnbank_addr1 = New Global.System.Data.DataColumn("bank_addr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_addr1)
                Me.columnbank_addr2 = New Global.System.Data.DataColumn("bank_addr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_addr2)
                Me.columnbank_addr3 = New Global.System.Data.DataColumn("bank_addr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_addr3)
                Me.columnbank_addr4 = New Global.System.Data.DataColumn("bank_addr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_addr4)
                Me.columnbank_addr5 = New Global.System.Data.DataColumn("bank_addr5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_addr5)
                Me.columnint_bank_code = New Global.System.Data.DataColumn("int_bank_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnint_bank_code)
                Me.columnint_bank_name = New Global.System.Data.DataColumn("int_bank_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnint_bank_name)
                Me.columnint_bank_acc = New Global.System.Data.DataColumn("int_bank_acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnint_bank_acc)
                Me.columnOP_ip = New Global.System.Data.DataColumn("OP_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOP_ip)
                ' MaxLength is checked whenever a value is assigned. client_code takes up to 15
                ' characters, and a 16-character code throws.
                Me.columnclient_code.MaxLength = 15
                ' A read-only column can be filled on a detached row or through
                ' AddSELDALIX_MstClntFBankRow, but it cannot be changed once the row is in the
                ' table. Eleven of the 16 columns are read-only. Only client_code, currency,
                ' bank_code, bank_name and bank_acc stay writable.
                Me.columnclient_name.ReadOnly = true
                Me.columnclient_name.MaxLength = 4000
                ' currency is limited to three characters, so a value such as "EUR" fits.
                Me.columncurrency.MaxLength = 3
                Me.columnbank_code.MaxLength = 30
                Me.columnbank_subcode.ReadOnly = true
                Me.columnbank_subcode.MaxLength = 30
                Me.columnbank_name.MaxLength = 150
                Me.columnbank_acc.MaxLength = 20
                Me.columnbank_addr1.ReadOnly = true
                Me.columnbank_addr1.MaxLength = 40
                Me.columnbank_addr2.ReadOnly = true
                Me.columnbank_addr2.MaxLength = 40
                Me.columnbank_addr3.ReadOnly = true
                Me.columnbank_addr3.MaxLength = 40
                Me.columnbank_addr4.ReadOnly = true
                Me.columnbank_addr4.MaxLength = 40
                Me.columnbank_addr5.ReadOnly = true
                Me.columnbank_addr5.MaxLength = 40
                Me.columnint_bank_code.ReadOnly = true
                Me.columnint_bank_code.MaxLength = 50
                Me.columnint_bank_name.ReadOnly = true
                Me.columnint_bank_name.MaxLength = 150
                Me.columnint_bank_acc.ReadOnly = true
                Me.columnint_bank_acc.MaxLength = 50
                Me.columnOP_ip.ReadOnly = true
                Me.columnOP_ip.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' The returned row is detached. Every column starts as DBNull, and the row does not
            ''' appear in Rows or Count until it is passed to AddSELDALIX_MstClntFBankRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_MstClntFBankRow() As SELDALIX_MstClntFBankRow
                Return CType(Me.NewRow,SELDALIX_MstClntFBankRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this method, which is why the casts to
                ' SELDALIX_MstClntFBankRow elsewhere in this class succeed.
                Return New SELDALIX_MstClntFBankRow(builder)
            End Function
            
            ''' <summary>
            ''' The base class uses this type when it builds arrays of rows for this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(SELDALIX_MstClntFBankRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so untyped RowChanged subscribers are notified before
            ''' typed ones. The typed event arguments are created only when there is at least one
            ''' subscriber. e.Action is Add after AddSELDALIX_MstClntFBankRow and Change after a
            ''' writable column is edited.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.SELDALIX_MstClntFBankRowChangedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClntFBankRowChanged(Me, New SELDALIX_MstClntFBankRowChangeEvent(CType(e.Row,SELDALIX_MstClntFBankRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change takes effect. An exception thrown by a handler leaves this
            ''' method and reaches the caller that made the change, such as Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_MstClntFBankRowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClntFBankRowChanging(Me, New SELDALIX_MstClntFBankRowChangeEvent(CType(e.Row,SELDALIX_MstClntFBankRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the row is marked deleted. A handler cannot read the row's current
            ''' values, because a deleted row's current version is no longer available.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_MstClntFBankRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClntFBankRowDeleted(Me, New SELDALIX_MstClntFBankRowChangeEvent(CType(e.Row,SELDALIX_MstClntFBankRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
