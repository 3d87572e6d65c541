' Declares the strongly typed in-memory tables of a data set and the XML schema hook its tables
' use. The first table's part routes row deletion into a typed event, removes rows, and registers
' the data set's schema in a caller's XmlSchemaSet only when no schema already held under the same
' target namespace serializes to the same bytes. The second table, a 20-column trust record, is
' built one of three ways: the public constructor creates its columns through InitClass; the
' serialization constructor and Clone get columns from the base class and then run InitVars to
' rebind the cached column fields by name. Typed row access and row creation then read those
' fields and depend on the column order InitClass sets.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class SELDALIX_MstClntFBankDataTable
            Inherits TypedTableBase(Of SELDALIX_MstClntFBankRow)
            
            ''' <summary>
            ''' The base handler runs first, then the typed event is raised with the row cast to
            ''' SELDALIX_MstClntFBankRow. The cast throws InvalidCastException if the row is of
            ''' another type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent SELDALIX_MstClntFBankRowDeleting(Me, New SELDALIX_MstClntFBankRowChangeEvent(CType(e.Row,SELDALIX_MstClntFBankRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once rather than marking it
            ''' Deleted the way row.Delete does, so the removed row leaves no Deleted state behind
            ''' for change tracking.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_MstClntFBankRow(ByVal row As SELDALIX_MstClntFBankRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that describes this table in XML: a sequence of any number
            ''' of XSD-namespace elements followed by a required diffgram element, plus two
            ''' attributes with fixed values. As a side effect it adds the data set's own schema to
            ''' xs, unless the comparison below finds a stored schema with the same bytes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh data set instance is created only to read its Namespace and its
                ' serializable schema; it holds no rows.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this particle optional and
                ' unbounded, the object-model form of maxOccurs="unbounded".
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates matched content only where a schema for it is available
                ' and skips it otherwise.
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 and the default MaxOccurs of 1 require exactly one
                ' diffgram-namespace element after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value ties the namespace attribute to the data set's namespace, so an
                ' instance that states another namespace fails validation.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed table type name lets a reader of the schema tell which typed table the
                ' complex type stands for.
                attribute2.FixedValue = "SELDALIX_MstClntFBankDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This schema object is both what the candidates are compared against and what
                ' gets added to xs at the end.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' If no schema in xs has this target namespace there is nothing to compare, so
                ' control drops straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The data set's schema is written once into s1, and each candidate is
                        ' compared against these bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 for every candidate keeps bytes left over from a
                            ' longer earlier schema out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out without reading any bytes;
                            ' only schemas with equal byte counts are scanned.
                            If (s1.Length = s2.Length) Then
                                ' Both streams were left at their end by Write, so they must be
                                ' rewound before reading.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from each stream, and both positions
                                ' advance even on a mismatch. For two 100-byte streams that first
                                ' differ at offset 40, the loop stops with s1.Position at 41,
                                ' which is not 100, so this candidate is passed over.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1.Position at the end is taken as a match: the complex type is
                                ' returned and dsSchema is not added to xs a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether the method returns
                        ' early from inside the loop, finishes the loop, or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema under this namespace or no candidate passed the
                ' byte scan; the schema is then added and the type returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_TrnTrustDataTable
            Inherits TypedTableBase(Of SELDALIX_TrnTrustRow)
            
            ''' <summary>
            ''' Each column field caches the DataColumn that its accessor property returns directly.
            ''' InitClass sets the fields when it creates the columns, and InitVars sets them by
            ''' name lookup after deserialization or Clone; until one of those has run, they are
            ''' Nothing.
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
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass, so the column and constraint setup is
            ''' applied as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "SELDALIX_TrnTrust"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing untyped table but not its columns or
            ''' rows. table.DataSet must not be Nothing, because the comparisons below read its
            ''' properties and would otherwise throw NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its data set's value; otherwise this table keeps its own default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two separate CultureInfo objects
                ' for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without a comparison, whatever the data
                ' set holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then points the cached fields at them. Skipping InitVars would leave every
                ' column accessor returning Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like the other column accessors, this returns the cached field, so it reflects
            ''' whichever of InitClass or InitVars ran last.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property trust_noColumn() As DataColumn
                Get
                    Return Me.columntrust_no
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_codeColumn() As DataColumn
                Get
                    Return Me.columnclient_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property branchColumn() As DataColumn
                Get
                    Return Me.columnbranch
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFECodeColumn() As DataColumn
                Get
                    Return Me.columnBFECode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFESubCodeColumn() As DataColumn
                Get
                    Return Me.columnBFESubCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property gross_amountColumn() As DataColumn
                Get
                    Return Me.columngross_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property os_gross_amountColumn() As DataColumn
                Get
                    Return Me.columnos_gross_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property nett_amountColumn() As DataColumn
                Get
                    Return Me.columnnett_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property os_nett_amountColumn() As DataColumn
                Get
                    Return Me.columnos_nett_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_gross_amountColumn() As DataColumn
                Get
                    Return Me.columnm_gross_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_os_gross_amountColumn() As DataColumn
                Get
                    Return Me.columnm_os_gross_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_nett_amountColumn() As DataColumn
                Get
                    Return Me.columnm_nett_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_os_nett_amountColumn() As DataColumn
                Get
                    Return Me.columnm_os_nett_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property currencyColumn() As DataColumn
                Get
                    Return Me.columncurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_byColumn() As DataColumn
                Get
                    Return Me.columncreated_by
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_atColumn() As DataColumn
                Get
                    Return Me.columncreated_at
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_ipColumn() As DataColumn
                Get
                    Return Me.columncreated_ip
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_byColumn() As DataColumn
                Get
                    Return Me.columnupdated_by
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_atColumn() As DataColumn
                Get
                    Return Me.columnupdated_at
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_ipColumn() As DataColumn
                Get
                    Return Me.columnupdated_ip
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so it can
            ''' exceed the number of rows that a caller would consider live.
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
            ''' Throws IndexOutOfRangeException for an index outside 0 to Count - 1. Throws
            ''' InvalidCastException if the row at that index is not an SELDALIX_TrnTrustRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_TrnTrustRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_TrnTrustRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Four events are declared, and all four use the same handler type: a Changing/Changed
            ''' pair and a Deleting/Deleted pair for this table's rows.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_TrnTrustRowChanging As SELDALIX_TrnTrustRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_TrnTrustRowChanged As SELDALIX_TrnTrustRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_TrnTrustRowDeleting As SELDALIX_TrnTrustRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_TrnTrustRowDeleted As SELDALIX_TrnTrustRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add throws ArgumentException if the row already belongs to this or another
            ''' table, so the row passed in must come from this table's NewRow and must not have
            ''' been added yet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_TrnTrustRow(ByVal row As SELDALIX_TrnTrustRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call and returns it. With Option Strict Off, a
            ''' Double passed for an Integer parameter is converted with banker's rounding: 12.5
            ''' becomes 12 and 13.5 becomes 14.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow returns a detached row that has this table's columns. The cast assumes
                ' the table creates SELDALIX_TrnTrustRow instances and throws InvalidCastException
                ' otherwise.
                Dim rowSELDALIX_TrnTrustRow As SELDALIX_TrnTrustRow = CType(Me.NewRow,SELDALIX_TrnTrustRow)
                ' Array positions must match the column ordinals from InitClass: index 0 is
                ' trust_no, 5 is gross_amount, 13 is currency, 15 is created_at and 19 is
                ' updated_ip. Reordering either the array or the columns puts values in the wrong
                ' column, or fails conversion, for example when a Date reaches an Integer column.
                Dim columnValuesArray() As Object = New Object() {trust_no, client_code, branch, BFECode, BFESubCode, gross_amount, os_gross_amount, nett_amount, os_nett_amount, m_gross_amount, m_os_gross_amount, m_nett_amount, m_os_nett_amount, currency, created_by, created_at, created_ip, updated_by, updated_at, updated_ip}
                ' String values longer than a column's MaxLength throw ArgumentException here; for
                ' example, a four-character currency code exceeds the limit of 3.
                rowSELDALIX_TrnTrustRow.ItemArray = columnValuesArray
                ' Constraints are checked as the row joins the table. Since currency disallows
                ' DBNull, a row without a currency value makes this Add throw
                ' NoNullAllowedException.
                Me.Rows.Add(rowSELDALIX_TrnTrustRow)
                Return rowSELDALIX_TrnTrustRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema without rows into a new instance made by
            ''' CreateInstance, and that copy's cached column fields stay Nothing until InitVars
            ''' rebinds them by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As SELDALIX_TrnTrustDataTable = CType(MyBase.Clone,SELDALIX_TrnTrustDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning this concrete type is what lets the base Clone result be cast back to
                ' SELDALIX_TrnTrustDataTable.
                Return New SELDALIX_TrnTrustDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each cached field by column name. The string indexer returns Nothing for a
            ''' name that is not present, so renaming a column in InitClass without changing the
            ''' name here leaves that accessor returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, which fixes their ordinals and therefore the
                ' ItemArray order that AddSELDALIX_TrnTrustRow depends on.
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
                ' Gross and outstanding gross amounts, including the m_ variants, are stored as
                ' Integer, while the nett ones are Decimal, so only the nett columns keep
                ' fractional values.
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
                ' The created_at and updated_at columns hold Date values. The other audit columns,
                ' created_by, created_ip, updated_by and updated_ip, are strings.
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
                ' All columns except branch, BFECode and currency are ReadOnly, so changing any
                ' other value on a row already in the table throws ReadOnlyException.
                Me.columntrust_no.ReadOnly = true
                ' MaxLength caps the string length, so for example a 23-character trust_no is
                ' rejected.
                Me.columntrust_no.MaxLength = 22
                Me.columnclient_code.ReadOnly = true
                Me.columnclient_code.MaxLength = 18
                Me.columnbranch.MaxLength = 50
                Me.columnBFECode.MaxLength = 50
                Me.columnBFESubCode.ReadOnly = true
                ' Several columns allow only one character: BFESubCode here, and created_ip,
                ' updated_by and updated_ip below. Any longer value is rejected when it is set.
                Me.columnBFESubCode.MaxLength = 1
                Me.columngross_amount.ReadOnly = true
                Me.columnos_gross_amount.ReadOnly = true
                Me.columnnett_amount.ReadOnly = true
                Me.columnos_nett_amount.ReadOnly = true
                Me.columnm_gross_amount.ReadOnly = true
                Me.columnm_os_gross_amount.ReadOnly = true
                Me.columnm_nett_amount.ReadOnly = true
                Me.columnm_os_nett_amount.ReadOnly = true
                ' currency is the only column here that disallows DBNull, so every row must carry
                ' a currency of up to three characters.
                Me.columncurrency.AllowDBNull = false
                Me.columncurrency.MaxLength = 3
                Me.columncreated_by.ReadOnly = true
                Me.columncreated_by.MaxLength = 3
                Me.columncreated_at.ReadOnly = true
                Me.columncreated_ip.ReadOnly = true
                Me.columncreated_ip.MaxLength = 1
                Me.columnupdated_by.ReadOnly = true
                Me.columnupdated_by.MaxLength = 1
                Me.columnupdated_at.ReadOnly = true
                Me.columnupdated_ip.ReadOnly = true
                Me.columnupdated_ip.MaxLength = 1
            End Sub
            
        End Class
        
    End Class
    
End Namespace
