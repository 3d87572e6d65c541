' Holds part of a typed DataSet: the last members of the client bank table (delete notification,
' row removal, XML schema description) and the full column layout of the trust transaction table.
' Each typed table keeps one private DataColumn field per column. InitClass creates and adds the
' columns when a table is first built, and InitVars finds them again by name after deserialization
' or Clone. Typed add methods fill a row from positional values, so argument order must follow
' column order. GetTypedTableSchema describes a table for XML serialization and adds the DataSet
' schema to a schema set unless its scan finds a matching copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class SELDALIX_MstClntFBankDataTable
            Inherits TypedTableBase(Of SELDALIX_MstClntFBankRow)
            
            ''' <summary>
            ''' Runs the base deletion handling first so DataTable's own RowDeleting notification
            ''' goes out, then raises the typed event with the row cast to the typed row class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' The implicit event backing field is Nothing when no handler has subscribed, so
                ' the typed event argument is only allocated when someone is listening.
                If (Not (Me.SELDALIX_MstClntFBankRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClntFBankRowDeleting(Me, New SELDALIX_MstClntFBankRowChangeEvent(CType(e.Row,SELDALIX_MstClntFBankRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted, so a later adapter update will not see it as a pending deletion.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_MstClntFBankRow(ByVal row As SELDALIX_MstClntFBankRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table: a sequence that accepts any
            ''' schema-namespace content plus diffgram content, with fixed attributes naming the
            ''' DataSet namespace and the table type. It also adds the DataSet's full schema to xs,
            ''' skipping the add when the scan below finds a matching schema already in the set.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace and the serializable schema;
                ' its contents are never used.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue let the schema-namespace content
                ' appear any number of times, including not at all.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_MstClntFBankDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only schemas already registered under the same target namespace can match, so
                ' other namespaces go straight to the add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once, and each candidate is then written
                        ' to s2 and compared with it byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 before each write keeps bytes from a longer earlier
                            ' candidate from being left behind and counted.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length are never compared byte by byte. When
                            ' lengths are equal, both streams are rewound because writing left
                            ' them at the end.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams together and stops at the end of
                                ' s1 or after the first unequal pair. With 100-byte streams
                                ' differing at index 40, ReadByte has already moved s1 to position
                                ' 41, so the check below fails and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match, and the type is
                                ' returned without adding the schema a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed in Finally so they are released both on the early
                        ' Return and if writing a schema throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate was judged equal, including when the namespace was not
                ' in the set at all.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_TrnTrustDataTable
            Inherits TypedTableBase(Of SELDALIX_TrnTrustRow)
            
            ''' <summary>
            ''' Column fields are set by InitClass on construction, or by InitVars after
            ''' deserialization and Clone. The Column properties below return them unchanged, so
            ''' they are Nothing until one of those has run.
            ''' </summary>
            Private columntrust_no As DataColumn
            
            Private columnclient_code As DataColumn
            
            Private columnbranch As DataColumn
            
            Private columnBFECode As DataColumn
            
            Private columnBFESubCode As DataColumn
            
            Private columngross_amount As DataColumn
            
            Private columnos_gross_amount As DataColumn
            
            Private columnnett_amount As DataColumn
            
            Private columnos_nett_amount As DataColumn
            
            Private columnm_gross_amount As DataColumn
            
            Private columnm_os_gross_amount As DataColumn
            
            Private columnm_nett_amount As DataColumn
            
            Private columnm_os_nett_amount As DataColumn
            
            Private columncurrency As DataColumn
            
            Private columncreated_by As DataColumn
            
            Private columncreated_at As DataColumn
            
            Private columncreated_ip As DataColumn
            
            Private columnupdated_by As DataColumn
            
            Private columnupdated_at As DataColumn
            
            Private columnupdated_ip As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before InitClass so the columns are added to a table that
                ' already has its final name. BeginInit and EndInit bracket the column setup as
                ' one initialization.
                MyBase.New
                Me.TableName = "SELDALIX_TrnTrust"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies settings from another table. CaseSensitive, Locale and Namespace are
                ' taken only when they differ from that table's DataSet, so a table that inherits
                ' them keeps inheriting. This reads table.DataSet without a check, so the source
                ' table must belong to a DataSet.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' only has to find them by name. InitClass is not called here, since it would add
                ' a second set of columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property trust_noColumn() As DataColumn
                Get
                    Return Me.columntrust_no
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_codeColumn() As DataColumn
                Get
                    Return Me.columnclient_code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property branchColumn() As DataColumn
                Get
                    Return Me.columnbranch
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFECodeColumn() As DataColumn
                Get
                    Return Me.columnBFECode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFESubCodeColumn() As DataColumn
                Get
                    Return Me.columnBFESubCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property gross_amountColumn() As DataColumn
                Get
                    Return Me.columngross_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property os_gross_amountColumn() As DataColumn
                Get
                    Return Me.columnos_gross_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property nett_amountColumn() As DataColumn
                Get
                    Return Me.columnnett_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property os_nett_amountColumn() As DataColumn
                Get
                    Return Me.columnos_nett_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_gross_amountColumn() As DataColumn
                Get
                    Return Me.columnm_gross_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_os_gross_amountColumn() As DataColumn
                Get
                    Return Me.columnm_os_gross_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_nett_amountColumn() As DataColumn
                Get
                    Return Me.columnm_nett_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_os_nett_amountColumn() As DataColumn
                Get
                    Return Me.columnm_os_nett_amount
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
            Public ReadOnly Property created_byColumn() As DataColumn
                Get
                    Return Me.columncreated_by
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_atColumn() As DataColumn
                Get
                    Return Me.columncreated_at
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_ipColumn() As DataColumn
                Get
                    Return Me.columncreated_ip
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_byColumn() As DataColumn
                Get
                    Return Me.columnupdated_by
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_atColumn() As DataColumn
                Get
                    Return Me.columnupdated_at
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_ipColumn() As DataColumn
                Get
                    Return Me.columnupdated_ip
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The count of rows in the collection, including rows marked Deleted that are
                    ' still held there.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_TrnTrustRow
                Get
                    ' Indexes Rows directly, so an index outside 0 to Count - 1 throws from the
                    ' row collection. The cast assumes every row was created by this table's
                    ' NewRow.
                    Return CType(Me.Rows(index),SELDALIX_TrnTrustRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, whose handlers receive the row
            ''' already cast to the trust row type.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_TrnTrustRowChanging As SELDALIX_TrnTrustRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_TrnTrustRowChanged As SELDALIX_TrnTrustRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_TrnTrustRowDeleting As SELDALIX_TrnTrustRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_TrnTrustRowDeleted As SELDALIX_TrnTrustRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_TrnTrustRow(ByVal row As SELDALIX_TrnTrustRow)
                ' Adds a row created earlier through NewRow. Adding a row that belongs to another
                ' table, or one already added, makes Rows.Add throw.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. NewRow gives a detached row with this table's
            ''' schema, ItemArray fills it by position, and Rows.Add attaches it. Column constraints
            ''' are checked along the way, so a three-character limit on currency makes a
            ''' four-character code throw, and a missing currency value throws when the row is
            ''' added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_TrnTrustRow( _
                        ByVal trust_no As String,  _
                        ByVal client_code As String,  _
                        ByVal branch As String,  _
                        ByVal BFECode As String,  _
                        ByVal BFESubCode As String,  _
                        ByVal gross_amount As Integer,  _
                        ByVal os_gross_amount As Integer,  _
                        ByVal nett_amount As Decimal,  _
                        ByVal os_nett_amount As Decimal,  _
                        ByVal m_gross_amount As Integer,  _
                        ByVal m_os_gross_amount As Integer,  _
                        ByVal m_nett_amount As Decimal,  _
                        ByVal m_os_nett_amount As Decimal,  _
                        ByVal currency As String,  _
                        ByVal created_by As String,  _
                        ByVal created_at As Date,  _
                        ByVal created_ip As String,  _
                        ByVal updated_by As String,  _
                        ByVal updated_at As Date,  _
                        ByVal updated_ip As String) As SELDALIX_TrnTrustRow
                Dim rowSELDALIX_TrnTrustRow As SELDALIX_TrnTrustRow = CType(Me.NewRow,SELDALIX_TrnTrustRow)
                ' The 20 arguments map one-to-one onto the 20 columns in the order InitClass adds
                ' them. gross_amount goes to index 5 and nett_amount to index 7, which is why the
                ' integer and decimal parameters alternate the way they do.
                Dim columnValuesArray() As Object = New Object() {trust_no, client_code, branch, BFECode, BFESubCode, gross_amount, os_gross_amount, nett_amount, os_nett_amount, m_gross_amount, m_os_gross_amount, m_nett_amount, m_os_nett_amount, currency, created_by, created_at, created_ip, updated_by, updated_at, updated_ip}
                rowSELDALIX_TrnTrustRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowSELDALIX_TrnTrustRow)
                Return rowSELDALIX_TrnTrustRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance from CreateInstance.
                ' InitVars then points the typed fields at the columns in the clone's own
                ' collection rather than leaving them bound elsewhere.
                Dim cln As SELDALIX_TrnTrustDataTable = CType(MyBase.Clone,SELDALIX_TrnTrustDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class lets base operations such as Clone produce a trust
                ' table rather than a plain DataTable.
                Return New SELDALIX_TrnTrustDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up each column by name. A name that is not in Columns returns Nothing,
                ' which leaves that field and its Column property empty.
                Me.columntrust_no = MyBase.Columns("trust_no")
                Me.columnclient_code = MyBase.Columns("client_code")
                Me.columnbranch = MyBase.Columns("branch")
                Me.columnBFECode = MyBase.Columns("BFECode")
                Me.columnBFESubCode = MyBase.Columns("BFESubCode")
                Me.columngross_amount = MyBase.Columns("gross_amount")
                Me.columnos_gross_amount = MyBase.Columns("os_gross_amount")
                Me.columnnett_amount = MyBase.Columns("nett_amount")
                Me.columnos_nett_amount = MyBase.Columns("os_nett_amount")
                Me.columnm_gross_amount = MyBase.Columns("m_gross_amount")
                Me.columnm_os_gross_amount = MyBase.Columns("m_os_gross_amount")
                Me.columnm_nett_amount = MyBase.Columns("m_nett_amount")
                Me.columnm_os_nett_amount = MyBase.Columns("m_os_nett_amount")
                Me.columncurrency = MyBase.Columns("currency")
                Me.columncreated_by = MyBase.Columns("created_by")
                Me.columncreated_at = MyBase.Columns("created_at")
                Me.columncreated_ip = MyBase.Columns("created_ip")
                Me.columnupdated_by = MyBase.Columns("updated_by")
                Me.columnupdated_at = MyBase.Columns("updated_at")
                Me.columnupdated_ip = MyBase.Columns("updated_ip")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes the column index order that
                ' AddSELDALIX_TrnTrustRow relies on through ItemArray.
                Me.columntrust_no = New DataColumn("trust_no", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columntrust_no)
                Me.columnclient_code = New DataColumn("client_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_code)
                Me.columnbranch = New DataColumn("branch", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbranch)
                Me.columnBFECode = New DataColumn("BFECode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFECode)
                Me.columnBFESubCode = New DataColumn("BFESubCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFESubCode)
                Me.columngross_amount = New DataColumn("gross_amount", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columngross_amount)
                Me.columnos_gross_amount = New DataColumn("os_gross_amount", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnos_gross_amount)
                Me.columnnett_amount = New DataColumn("nett_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnett_amount)
                Me.columnos_nett_amount = New DataColumn("os_nett_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnos_nett_amount)
                Me.columnm_gross_amount = New DataColumn("m_gross_amount", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_gross_amount)
                Me.columnm_os_gross_amount = New DataColumn("m_os_gross_amount", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_os_gross_amount)
                Me.columnm_nett_amount = New DataColumn("m_nett_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_nett_amount)
                Me.columnm_os_nett_amount = New DataColumn("m_os_nett_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_os_nett_amount)
                Me.columncurrency = New DataColumn("currency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency)
                Me.columncreated_by = New DataColumn("created_by", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated_by)
                Me.columncreated_at = New DataColumn("created_at", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated_at)
                Me.columncreated_ip = New DataColumn("created_ip", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated_ip)
                Me.columnupdated_by = New DataColumn("updated_by", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated_by)
                Me.columnupdated_at = New DataColumn("updated_at", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated_at)
                Me.columnupdated_ip = New DataColumn("updated_ip", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated_ip)
                ' Read-only columns reject changes to rows that have already been added. Their
                ' values are expected to come in when a row is first filled, for example through
                ' AddSELDALIX_TrnTrustRow.
                Me.columntrust_no.ReadOnly = true
                ' MaxLength applies to string columns only. Assigning a longer string throws
                ' instead of cutting it short, so a 23-character trust_no is rejected.
                Me.columntrust_no.MaxLength = 22
                Me.columnclient_code.ReadOnly = true
                Me.columnclient_code.MaxLength = 18
                ' branch and BFECode stay editable after a row is added and only have their length
                ' limited.
                Me.columnbranch.MaxLength = 50
                Me.columnBFECode.MaxLength = 50
                Me.columnBFESubCode.ReadOnly = true
                Me.columnBFESubCode.MaxLength = 1
                ' The amount columns are read-only but have no MaxLength, since length limits do
                ' not apply to Integer and Decimal columns.
                Me.columngross_amount.ReadOnly = true
                Me.columnos_gross_amount.ReadOnly = true
                Me.columnnett_amount.ReadOnly = true
                Me.columnos_nett_amount.ReadOnly = true
                Me.columnm_gross_amount.ReadOnly = true
                Me.columnm_os_gross_amount.ReadOnly = true
                Me.columnm_nett_amount.ReadOnly = true
                Me.columnm_os_nett_amount.ReadOnly = true
                ' currency is the only column here that refuses DBNull, so every row needs a
                ' currency value before Rows.Add succeeds.
                Me.columncurrency.AllowDBNull = false
                Me.columncurrency.MaxLength = 3
                Me.columncreated_by.ReadOnly = true
                Me.columncreated_by.MaxLength = 3
                ' The date columns are read-only and unconstrained otherwise, so they accept
                ' DBNull.
                Me.columncreated_at.ReadOnly = true
                Me.columncreated_ip.ReadOnly = true
                Me.columncreated_ip.MaxLength = 1
                Me.columnupdated_by.ReadOnly = true
                Me.columnupdated_by.MaxLength = 1
                Me.columnupdated_at.ReadOnly = true
                ' updated_ip has the same one-character limit and read-only rule as created_ip and
                ' updated_by.
                Me.columnupdated_ip.ReadOnly = true
                Me.columnupdated_ip.MaxLength = 1
            End Sub
            
        End Class
        
    End Class
    
End Namespace
