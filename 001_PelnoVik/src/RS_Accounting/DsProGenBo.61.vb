' Defines strongly typed table pieces of the DsProGenBo dataset: a schema provider for the
' available-holding table, and the end-of-day holding table with its column accessors, row-adding
' helpers, cloning and column binding. Rows enter the holding table either as ready-made typed
' rows or as a value list that is packed, in fixed column order, into a row from NewRow and then
' appended to Rows. Every column accessor reads a field that only InitVars fills, so InitVars must
' run whenever a table instance gains its columns by a route other than the public constructor, as
' the deserializing constructor and Clone both do. The schema provider adds the dataset's schema
' to a caller's XmlSchemaSet unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits System.Data.DataSet
    
    Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
        Inherits System.Data.TypedTableBase(Of sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table and makes sure the dataset's own
        ''' schema is present in xs, returning the same complex type whether or not it added
        ''' anything.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance serves only to read its Namespace and serializable schema;
            ' no rows or tables are taken from it.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of XSD-namespace
            ' elements, including none, appear first in the sequence.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with MaxOccurs left at its default of 1 means exactly one
            ' diffgram-namespace element must follow.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace attribute ties the described type to whatever namespace the
            ' dataset instance reports.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' When xs already holds schemas for the dataset's target namespace, each one is
            ' compared byte for byte with dsSchema so an identical schema is not added twice.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written to s1 once, then every candidate is written into the
                    ' reused s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from an earlier, longer
                        ' candidate from leaking into the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first filter; a candidate of different length
                        ' cannot match and is skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, so the loop stops at the
                            ' first differing byte or at the end of s1; for 5-byte streams
                            ' differing at the fourth byte, s1.Position ends at 4, not 5, and no
                            ' match is reported.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already in xs and the type is returned without adding dsSchema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early return, on normal loop
                    ' exit and on any exception thrown while writing or reading.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent from xs or no stored schema was
            ' byte-identical, so the dataset schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_SELDALIXGenerateTrnClientHoldingEODDataTable
        Inherits System.Data.TypedTableBase(Of sp_SELDALIXGenerateTrnClientHoldingEODRow)
        
        ''' <summary>
        ''' Creates an empty table named after the stored procedure and builds its structure through
        ''' InitClass while the table is between BeginInit and EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass runs, so the structure is built on a table that
            ' already carries its final name.
            Me.TableName = "sp_SELDALIXGenerateTrnClientHoldingEOD"
            ' BeginInit and EndInit put the table in its initializing state for the whole of
            ' InitClass and leave it once the structure is complete.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings, not columns or rows, from an existing DataTable;
        ''' table.DataSet must not be Nothing, or the comparisons below throw
        ''' NullReferenceException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its dataset, so values the source merely inherited stay unset here and keep
            ' following the dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two CultureInfo objects for the same
            ' culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they are not compared
            ' with dataset-level values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores a serialized table through the base constructor, which brings back the columns,
        ''' then binds the typed column fields to them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Without InitVars here, every column accessor of a deserialized table would return
            ' Nothing although the columns exist.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns the field InitVars bound, so it is Nothing until InitVars
        ''' has run or if no column of that name exists.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property holding_noColumn() As System.Data.DataColumn
            Get
                Return Me.columnholding_no
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property holding_dateColumn() As System.Data.DataColumn
            Get
                Return Me.columnholding_date
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property client_codeColumn() As System.Data.DataColumn
            Get
                Return Me.columnclient_code
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property branchColumn() As System.Data.DataColumn
            Get
                Return Me.columnbranch
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFECodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnBFECode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFESubCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnBFESubCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fund_idColumn() As System.Data.DataColumn
            Get
                Return Me.columnfund_id
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dividend_instructionColumn() As System.Data.DataColumn
            Get
                Return Me.columndividend_instruction
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property payment_mode_codeColumn() As System.Data.DataColumn
            Get
                Return Me.columnpayment_mode_code
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property portfolio_codeColumn() As System.Data.DataColumn
            Get
                Return Me.columnportfolio_code
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fund_sub_accColumn() As System.Data.DataColumn
            Get
                Return Me.columnfund_sub_acc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unitColumn() As System.Data.DataColumn
            Get
                Return Me.columnunit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property entitled_unitColumn() As System.Data.DataColumn
            Get
                Return Me.columnentitled_unit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property average_navColumn() As System.Data.DataColumn
            Get
                Return Me.columnaverage_nav
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_average_navColumn() As System.Data.DataColumn
            Get
                Return Me.columnm_average_nav
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property total_inv_unitColumn() As System.Data.DataColumn
            Get
                Return Me.columntotal_inv_unit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property total_inv_amountColumn() As System.Data.DataColumn
            Get
                Return Me.columntotal_inv_amount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_total_inv_amountColumn() As System.Data.DataColumn
            Get
                Return Me.columnm_total_inv_amount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property created_byColumn() As System.Data.DataColumn
            Get
                Return Me.columncreated_by
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property created_atColumn() As System.Data.DataColumn
            Get
                Return Me.columncreated_at
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property created_ipColumn() As System.Data.DataColumn
            Get
                Return Me.columncreated_ip
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property updated_byColumn() As System.Data.DataColumn
            Get
                Return Me.columnupdated_by
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property updated_atColumn() As System.Data.DataColumn
            Get
                Return Me.columnupdated_at
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property updated_ipColumn() As System.Data.DataColumn
            Get
                Return Me.columnupdated_ip
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property parcel_idColumn() As System.Data.DataColumn
            Get
                Return Me.columnparcel_id
            End Get
        End Property
        
        ''' <summary>
        ''' Delegates to Rows.Count; Browsable(false) keeps the property out of designer property
        ''' lists.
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
        ''' Rows(index) throws for an index outside 0 to Count minus 1, and CType throws
        ''' InvalidCastException if the row at that index is not the typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_SELDALIXGenerateTrnClientHoldingEODRow
            Get
                Return CType(Me.Rows(index),sp_SELDALIXGenerateTrnClientHoldingEODRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Subscribers to this and the three events below receive the typed row change delegate for
        ''' the changing, changed, deleting and deleted stages.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowChanging As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowChanged As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowDeleting As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowDeleted As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row that already exists; Rows.Add throws ArgumentException if the row belongs
        ''' to another table or is already in this one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_SELDALIXGenerateTrnClientHoldingEODRow(ByVal row As sp_SELDALIXGenerateTrnClientHoldingEODRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_SELDALIXGenerateTrnClientHoldingEODRow( _
                    ByVal holding_no As String,  _
                    ByVal holding_date As String,  _
                    ByVal client_code As String,  _
                    ByVal branch As String,  _
                    ByVal BFECode As String,  _
                    ByVal BFESubCode As String,  _
                    ByVal fund_id As String,  _
                    ByVal dividend_instruction As String,  _
                    ByVal payment_mode_code As String,  _
                    ByVal portfolio_code As String,  _
                    ByVal fund_sub_acc As String,  _
                    ByVal unit As Decimal,  _
                    ByVal entitled_unit As Decimal,  _
                    ByVal average_nav As Decimal,  _
                    ByVal m_average_nav As Decimal,  _
                    ByVal total_inv_unit As Decimal,  _
                    ByVal total_inv_amount As Decimal,  _
                    ByVal m_total_inv_amount As Decimal,  _
                    ByVal created_by As String,  _
                    ByVal created_at As Date,  _
                    ByVal created_ip As String,  _
                    ByVal updated_by As String,  _
                    ByVal updated_at As String,  _
                    ByVal updated_ip As String,  _
                    ByVal parcel_id As String) As sp_SELDALIXGenerateTrnClientHoldingEODRow
            ' NewRow gives a detached row shaped by this table's columns; the cast holds because
            ' the row class is the table's typed row.
            Dim rowsp_SELDALIXGenerateTrnClientHoldingEODRow As sp_SELDALIXGenerateTrnClientHoldingEODRow = CType(Me.NewRow,sp_SELDALIXGenerateTrnClientHoldingEODRow)
            ' ItemArray assigns by position, so this array order must match the column order;
            ' unit, the twelfth value, goes into the twelfth column, and reordering the array
            ' would write values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {holding_no, holding_date, client_code, branch, BFECode, BFESubCode, fund_id, dividend_instruction, payment_mode_code, portfolio_code, fund_sub_acc, unit, entitled_unit, average_nav, m_average_nav, total_inv_unit, total_inv_amount, m_total_inv_amount, created_by, created_at, created_ip, updated_by, updated_at, updated_ip, parcel_id}
            ' A value that cannot be converted to its column's type makes this assignment throw,
            ' and the row is then never added.
            rowsp_SELDALIXGenerateTrnClientHoldingEODRow.ItemArray = columnValuesArray
            ' Adding the row attaches it to this table and marks it Added, so later change
            ' tracking treats it as new.
            Me.Rows.Add(rowsp_SELDALIXGenerateTrnClientHoldingEODRow)
            Return rowsp_SELDALIXGenerateTrnClientHoldingEODRow
        End Function
        
        ''' <summary>
        ''' Copies structure without rows; the base Clone obtains its new instance through
        ''' CreateInstance, so the cast to the typed table holds, and InitVars then binds the copy's
        ''' column fields to the copy's own columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As sp_SELDALIXGenerateTrnClientHoldingEODDataTable = CType(MyBase.Clone,sp_SELDALIXGenerateTrnClientHoldingEODDataTable)
            ' The new instance's fields start unbound, so skipping this call would leave every
            ' column accessor on the clone returning Nothing.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies the typed instance that base operations such as Clone create, which keeps
        ''' copies of this table typed rather than plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New sp_SELDALIXGenerateTrnClientHoldingEODDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field by name lookup in the table's Columns collection; a name not
        ''' found yields Nothing for that field instead of an exception, so a renamed column
        ''' silently breaks only its accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnholding_no = MyBase.Columns("holding_no")
            Me.columnholding_date = MyBase.Columns("holding_date")
            Me.columnclient_code = MyBase.Columns("client_code")
            Me.columnbranch = MyBase.Columns("branch")
            Me.columnBFECode = MyBase.Columns("BFECode")
            Me.columnBFESubCode = MyBase.Columns("BFESubCode")
            Me.columnfund_id = MyBase.Columns("fund_id")
            Me.columndividend_instruction = MyBase.Columns("dividend_instruction")
            Me.columnpayment_mode_code = MyBase.Columns("payment_mode_code")
            Me.columnportfolio_code = MyBase.Columns("portfolio_code")
            Me.columnfund_sub_acc = MyBase.Columns("fund_sub_acc")
            Me.columnunit = MyBase.Columns("unit")
            Me.columnentitled_unit = MyBase.Columns("entitled_unit")
            Me.columnaverage_nav = MyBase.Columns("average_nav")
            Me.columnm_average_nav = MyBase.Columns("m_average_nav")
            Me.columntotal_inv_unit = MyBase.Columns("total_inv_unit")
            Me.columntotal_inv_amount = MyBase.Columns("total_inv_amount")
            Me.columnm_total_inv_amount = MyBase.Columns("m_total_inv_amount")
            Me.columncreated_by = MyBase.Columns("created_by")
            Me.columncreated_at = MyBase.Columns("created_at")
            Me.columncreated_ip = MyBase.Columns("created_ip")
            Me.columnupdated_by = MyBase.Columns("updated_by")
            Me.columnupdated_at = MyBase.Columns("updated_at")
            Me.columnupdated_ip = MyBase.Columns("updated_ip")
            Me.columnparcel_id = MyBase.Columns("parcel_id")
        End Sub
        
    End Class
    
End Class
End Namespace
