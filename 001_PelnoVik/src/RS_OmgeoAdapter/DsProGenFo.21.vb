' Provides the XML schema hook for the SELDALIX_MstClient2 typed table and the full typed table
' for SELDALIX_MstClntFBank, a sixteen-column string table, inside the DsProGenFo data set. A new
' SELDALIX_MstClntFBankDataTable builds its columns in InitClass and keeps them in fields. After
' Clone or deserialization the columns already exist in the base collection, so InitVars binds the
' same fields again by column name. Rows made through NewRow pass through NewRowFromBuilder and
' come out as the typed row class, and the base row events are raised again as typed events
' carrying that row. GetTypedTableSchema builds a wrapper schema type for the other table and adds
' the data set's schema to the caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class SELDALIX_MstClient2DataTable
            Inherits TypedTableBase(Of SELDALIX_MstClient2Row)
            
            ''' <summary>
            ''' Schema provider for SELDALIX_MstClient2DataTable. It returns a complex type holding
            ''' any XSD content plus one diffgram element, and it makes sure the whole data set
            ''' schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' The returned complex type is assembled from the sequence built next plus two
                ' attributes with fixed values; the same object is returned whether or not the
                ' data set schema is added to xs.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway DsProGenFo instance is made only to read its Namespace and its
                ' serializable schema; it is never returned or stored.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' so a table written with its inline schema still matches; Lax means those
                ' elements are validated only where a definition is known.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires a diffgram element; MaxOccurs keeps its default of
                ' one, so exactly one such element is expected after the optional schema elements.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixing the namespace attribute to the data set's own namespace ties any instance
                ' of this type to the DsProGenFo schema added below.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The tableTypeName attribute is fixed to the table class name, so a reader of the
                ' schema can tell which typed table the wrapper describes.
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_MstClient2DataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema that has to end up in xs; the rest of the method only decides
                ' whether it is already there.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is needed only when xs already holds some schema with the same
                ' target namespace; otherwise control falls straight through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized candidate schema once, while s2 is reused for every
                    ' existing schema that shares the namespace.
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The candidate is written a single time, outside the loop, because it is
                        ' the fixed side of every comparison.
                        dsSchema.Write(s1)
                        ' More than one schema in xs can share a target namespace, so each of them
                        ' is compared in turn until one matches.
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 before each write keeps bytes from the previous schema
                            ' from mixing into the length check and the byte loop.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter, since streams of different
                            ' lengths cannot hold the same bytes; a schema that fails it is
                            ' skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                ' Write leaves both streams positioned at their ends, so both are
                                ' rewound before the byte-by-byte reads.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream and stops at the first
                                ' unequal pair or when s1 runs out; AndAlso skips both reads once
                                ' s1 is at its end. With 5-byte streams differing at the third
                                ' byte, both positions end at 3, so the test below fails and the
                                ' next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the method
                                ' returns early so the same schema is not added to xs a second
                                ' time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on every way out of the Try, including the early
                        ' Return above, so both memory streams are closed on each path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or none of those schemas
                ' matched; for example, a first call on an empty set adds the schema, and a later
                ' call with the same set finds the copy and returns at the match instead.
                xs.Add(dsSchema)
                ' The caller receives the same wrapper type as on the match path; only the change
                ' to xs differs.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_MstClntFBankDataTable
            Inherits TypedTableBase(Of SELDALIX_MstClntFBankRow)
            
            ''' <summary>
            ''' One field per column of SELDALIX_MstClntFBank. The fields are set by InitClass for a
            ''' new table and by InitVars after cloning or deserialization.
            ''' </summary>
            Private columnclient_code As DataColumn
            
            ''' <summary>
            ''' client_name, like most of the columns below, is made read-only in InitClass; only
            ''' client_code, currency, bank_code, bank_name and bank_acc stay writable.
            ''' </summary>
            Private columnclient_name As DataColumn
            
            Private columncurrency As DataColumn
            
            Private columnbank_code As DataColumn
            
            Private columnbank_subcode As DataColumn
            
            Private columnbank_name As DataColumn
            
            Private columnbank_acc As DataColumn
            
            Private columnbank_addr1 As DataColumn
            
            Private columnbank_addr2 As DataColumn
            
            Private columnbank_addr3 As DataColumn
            
            Private columnbank_addr4 As DataColumn
            
            Private columnbank_addr5 As DataColumn
            
            Private columnint_bank_code As DataColumn
            
            Private columnint_bank_name As DataColumn
            
            Private columnint_bank_acc As DataColumn
            
            Private columnOP_ip As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before InitClass, and BeginInit and EndInit bracket the column
                ' setup so it counts as initialization rather than as schema changes to a live
                ' table.
                MyBase.New
                Me.TableName = "SELDALIX_MstClntFBank"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' This constructor copies only table-level settings from another table; it creates
                ' no columns and leaves every column field at Nothing, so InitVars must run before
                ' the column properties are used.
                MyBase.New
                Me.TableName = table.TableName
                ' The source table must belong to a DataSet, because its DataSet properties are
                ' read here without a check; a setting equal to the data set's own is not copied,
                ' so the new table follows its data set for it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their ToString text, so two cultures with the same
                ' name count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any comparison with the data set.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data;
                ' InitVars then finds those columns by name, because InitClass never runs on this
                ' path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' This property and the others down to OP_ipColumn return the cached field as is, so
            ''' each gives Nothing until InitClass or InitVars has set it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_codeColumn() As DataColumn
                Get
                    Return Me.columnclient_code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_nameColumn() As DataColumn
                Get
                    Return Me.columnclient_name
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property currencyColumn() As DataColumn
                Get
                    Return Me.columncurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_codeColumn() As DataColumn
                Get
                    Return Me.columnbank_code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_subcodeColumn() As DataColumn
                Get
                    Return Me.columnbank_subcode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_nameColumn() As DataColumn
                Get
                    Return Me.columnbank_name
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_accColumn() As DataColumn
                Get
                    Return Me.columnbank_acc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_addr1Column() As DataColumn
                Get
                    Return Me.columnbank_addr1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_addr2Column() As DataColumn
                Get
                    Return Me.columnbank_addr2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_addr3Column() As DataColumn
                Get
                    Return Me.columnbank_addr3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_addr4Column() As DataColumn
                Get
                    Return Me.columnbank_addr4
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_addr5Column() As DataColumn
                Get
                    Return Me.columnbank_addr5
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property int_bank_codeColumn() As DataColumn
                Get
                    Return Me.columnint_bank_code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property int_bank_nameColumn() As DataColumn
                Get
                    Return Me.columnint_bank_name
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property int_bank_accColumn() As DataColumn
                Get
                    Return Me.columnint_bank_acc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OP_ipColumn() As DataColumn
                Get
                    Return Me.columnOP_ip
                End Get
            End Property
            
            ''' <summary>
            ''' Count reads the row collection directly, so deleted rows that have not yet been
            ''' accepted are still counted; Browsable(false) hides it from designer property grids.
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
            ''' As the default property it allows table(i); an index outside 0 to Count minus 1
            ''' raises the row collection's out-of-range exception instead of returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstClntFBankRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_MstClntFBankRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events are raised from the row-change overrides at the end of the class,
            ''' each with the row already cast to SELDALIX_MstClntFBankRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClntFBankRowChanging As SELDALIX_MstClntFBankRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClntFBankRowChanged As SELDALIX_MstClntFBankRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClntFBankRowDeleting As SELDALIX_MstClntFBankRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClntFBankRowDeleted As SELDALIX_MstClntFBankRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_MstClntFBankRow(ByVal row As SELDALIX_MstClntFBankRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_MstClntFBankRow( _
                        ByVal client_code As String,  _
                        ByVal client_name As String,  _
                        ByVal currency As String,  _
                        ByVal bank_code As String,  _
                        ByVal bank_subcode As String,  _
                        ByVal bank_name As String,  _
                        ByVal bank_acc As String,  _
                        ByVal bank_addr1 As String,  _
                        ByVal bank_addr2 As String,  _
                        ByVal bank_addr3 As String,  _
                        ByVal bank_addr4 As String,  _
                        ByVal bank_addr5 As String,  _
                        ByVal int_bank_code As String,  _
                        ByVal int_bank_name As String,  _
                        ByVal int_bank_acc As String,  _
                        ByVal OP_ip As String) As SELDALIX_MstClntFBankRow
                ' The array order must match the column order in InitClass: the third argument,
                ' currency, lands in column index 2, and a string longer than that column's
                ' MaxLength of 3 is rejected when ItemArray is assigned.
                Dim rowSELDALIX_MstClntFBankRow As SELDALIX_MstClntFBankRow = CType(Me.NewRow,SELDALIX_MstClntFBankRow)
                Dim columnValuesArray() As Object = New Object() {client_code, client_name, currency, bank_code, bank_subcode, bank_name, bank_acc, bank_addr1, bank_addr2, bank_addr3, bank_addr4, bank_addr5, int_bank_code, int_bank_name, int_bank_acc, OP_ip}
                rowSELDALIX_MstClntFBankRow.ItemArray = columnValuesArray
                ' Adding raises RowChanging and RowChanged with the Add action, which reach the
                ' typed events through the overrides below; the returned row is already attached.
                Me.Rows.Add(rowSELDALIX_MstClntFBankRow)
                Return rowSELDALIX_MstClntFBankRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance and copies the column
                ' schema but not the rows; the copy's column fields stay Nothing until InitVars
                ' binds them to its own columns.
                Dim cln As SELDALIX_MstClntFBankDataTable = CType(MyBase.Clone,SELDALIX_MstClntFBankDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this when it needs a fresh instance, so copies stay
                ' SELDALIX_MstClntFBankDataTable rather than a plain DataTable.
                Return New SELDALIX_MstClntFBankDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name, so a renamed or missing column leaves its field
                ' Nothing rather than throwing; the names must match the ones InitClass uses.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the same order as the AddSELDALIX_MstClntFBankRow
                ' parameters; every column holds String, has no expression and is written as a
                ' child element when serialized.
                Me.columnclient_code = New DataColumn("client_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_code)
                Me.columnclient_name = New DataColumn("client_name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_name)
                Me.columncurrency = New DataColumn("currency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency)
                Me.columnbank_code = New DataColumn("bank_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_code)
                Me.columnbank_subcode = New DataColumn("bank_subcode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_subcode)
                Me.columnbank_name = New DataColumn("bank_name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_name)
                Me.columnbank_acc = New DataColumn("bank_acc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_acc)
                Me.columnbank_addr1 = New DataColumn("bank_addr1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_addr1)
                Me.columnbank_addr2 = New DataColumn("bank_addr2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_addr2)
                Me.columnbank_addr3 = New DataColumn("bank_addr3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_addr3)
                Me.columnbank_addr4 = New DataColumn("bank_addr4", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_addr4)
                Me.columnbank_addr5 = New DataColumn("bank_addr5", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_addr5)
                Me.columnint_bank_code = New DataColumn("int_bank_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnint_bank_code)
                Me.columnint_bank_name = New DataColumn("int_bank_name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnint_bank_name)
                Me.columnint_bank_acc = New DataColumn("int_bank_acc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnint_bank_acc)
                Me.columnOP_ip = New DataColumn("OP_ip", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOP_ip)
                ' MaxLength caps each string column: for example, currency allows 3 characters and
                ' client_name 4000, and longer values are rejected when set.
                Me.columnclient_code.MaxLength = 15
                ' ReadOnly columns refuse value changes once a row is in the table, so code that
                ' edits rows can change only the five writable columns.
                Me.columnclient_name.ReadOnly = true
                Me.columnclient_name.MaxLength = 4000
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_MstClntFBankRow() As SELDALIX_MstClntFBankRow
                ' The row returned here is detached: its values can be filled first, and it joins
                ' the table only when passed to AddSELDALIX_MstClntFBankRow or Rows.Add.
                Return CType(Me.NewRow,SELDALIX_MstClntFBankRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow goes through here, which is why the casts in Item and
                ' NewSELDALIX_MstClntFBankRow succeed.
                Return New SELDALIX_MstClntFBankRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it allocates row arrays, so arrays it returns
                ' can hold SELDALIX_MstClntFBankRow instances.
                Return GetType(SELDALIX_MstClntFBankRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handlers run first, then the typed event gets the same row, cast to
                ' SELDALIX_MstClntFBankRow, and the same action.
                MyBase.OnRowChanged(e)
                RaiseEvent SELDALIX_MstClntFBankRowChanged(Me, New SELDALIX_MstClntFBankRowChangeEvent(CType(e.Row,SELDALIX_MstClntFBankRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The order matches OnRowChanged: handlers of the base RowChanging event see the
                ' change first, then subscribers of the typed Changing event.
                MyBase.OnRowChanging(e)
                RaiseEvent SELDALIX_MstClntFBankRowChanging(Me, New SELDALIX_MstClntFBankRowChangeEvent(CType(e.Row,SELDALIX_MstClntFBankRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this fires the row is deleted, so handlers of the typed Deleted
                ' event cannot read its current values; only its original version is still
                ' readable.
                MyBase.OnRowDeleted(e)
                RaiseEvent SELDALIX_MstClntFBankRowDeleted(Me, New SELDALIX_MstClntFBankRowChangeEvent(CType(e.Row,SELDALIX_MstClntFBankRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
