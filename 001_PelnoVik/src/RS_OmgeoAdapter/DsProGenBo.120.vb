' Supplies members of two typed DataTable classes nested in the DsProGenBo DataSet. For the first
' table, GetTypedTableSchema describes the table as an XML schema type and adds the dataset's
' schema to a shared XmlSchemaSet unless a matching copy is already there. The second table,
' sp_SELDALIXGenerateTrnClientHoldingEODDataTable, exposes twenty-five typed column properties
' backed by fields that InitVars fills by looking up column names. The serialization constructor
' and Clone both call InitVars so those fields refer to the right table's columns. The Add
' overloads build rows whose positional values must follow the table's column order.
Imports System
Imports System.Collections
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
        Inherits TypedTableBase(Of sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
        
        ''' <summary>
        ''' Builds the schema type that XML serialization uses for this table and registers the
        ''' dataset schema in xs as a side effect. It returns the same kind of type whether or not
        ''' the schema was added. Callers that share one XmlSchemaSet across many tables therefore
        ''' get a single copy of the dataset schema rather than one per call, as long as the copies
        ''' compare equal below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The type holds no table columns. It is an open sequence plus two fixed attributes,
            ' and the real column layout lives in the dataset schema added to xs.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A throwaway DsProGenBo is created only to read its Namespace and its serializable
            ' schema. The table's own data plays no part.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard accepts zero to unbounded elements from the XML Schema namespace,
            ' so an inline schema may be present or absent.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard is required at least once and admits diffgram content. With
            ' MaxOccurs left at its default of one, exactly one diffgram block is expected after
            ' any inline schema.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes pin the dataset namespace and the table's type name into the type,
            ' so a reader can tell which typed table the content belongs to.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Only schemas under the same target namespace are candidates for a duplicate. If xs
            ' has none for that namespace, the comparison is skipped and the schema is added
            ' directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Each schema is written to a memory stream so that candidates can be compared by
                ' their serialized bytes rather than by object identity. Two separately built
                ' XmlSchema objects are never the same reference.
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 before each write clears bytes left over from the previous
                        ' candidate. Without it, a shorter candidate written after a longer one
                        ' would keep the old tail and corrupt the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first as a cheap filter. For example, a 120-byte
                        ' dataset schema against a 118-byte candidate is rejected without reading
                        ' a single byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop walks both streams in step and stops at the end of s1 or at
                            ' the first read where the bytes differ. Take two 120-byte streams
                            ' that differ at byte 0: the loop stops with s1.Position at 1, so the
                            ' candidate is not treated as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The method returns early
                            ' and leaves xs unchanged, so the same schema is not added twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed in Finally, so they are released both on the early
                    ' Return inside the loop and if writing a schema throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema exists for the namespace, or when every candidate failed the
            ' comparison. The dataset schema is then added and the same type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_SELDALIXGenerateTrnClientHoldingEODDataTable
        Inherits TypedTableBase(Of sp_SELDALIXGenerateTrnClientHoldingEODRow)
        
        ''' <summary>
        ''' The parameterless constructor fixes the table name. It then runs InitClass between
        ''' BeginInit and EndInit, so DataTable defers constraint and expression checks until the
        ''' whole setup is finished.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_SELDALIXGenerateTrnClientHoldingEOD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but no columns or rows. The source
        ''' table must belong to a DataSet, because each check below reads table.DataSet and would
        ''' fail on Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source overrides its dataset's value. For
            ' example, table True and dataset False is copied; if both are False, the property
            ' stays unset and follows whatever dataset this table later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, not by reference. Two separate
            ' CultureInfo objects for the same culture are therefore treated as equal and nothing
            ' is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when the source table departs
            ' from its dataset's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since neither depends on the
            ' dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used by binary serialization. The base constructor restores the schema and rows, and
        ''' InitVars then points the cached column fields at the restored columns so the typed
        ''' properties keep working.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns a field that InitVars fills by name lookup. If the table
        ''' has no column of that name, the lookup yields Nothing and so does the property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property holding_noColumn() As DataColumn
            Get
                Return Me.columnholding_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property holding_dateColumn() As DataColumn
            Get
                Return Me.columnholding_date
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
        Public ReadOnly Property fund_idColumn() As DataColumn
            Get
                Return Me.columnfund_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dividend_instructionColumn() As DataColumn
            Get
                Return Me.columndividend_instruction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property payment_mode_codeColumn() As DataColumn
            Get
                Return Me.columnpayment_mode_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property portfolio_codeColumn() As DataColumn
            Get
                Return Me.columnportfolio_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fund_sub_accColumn() As DataColumn
            Get
                Return Me.columnfund_sub_acc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unitColumn() As DataColumn
            Get
                Return Me.columnunit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property entitled_unitColumn() As DataColumn
            Get
                Return Me.columnentitled_unit
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached column object, not a value. Read a row's value through the row, and
        ''' use this object for column-based work such as expressions or Select filters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property average_navColumn() As DataColumn
            Get
                Return Me.columnaverage_nav
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_average_navColumn() As DataColumn
            Get
                Return Me.columnm_average_nav
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property total_inv_unitColumn() As DataColumn
            Get
                Return Me.columntotal_inv_unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property total_inv_amountColumn() As DataColumn
            Get
                Return Me.columntotal_inv_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_total_inv_amountColumn() As DataColumn
            Get
                Return Me.columnm_total_inv_amount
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property parcel_idColumn() As DataColumn
            Get
                Return Me.columnparcel_id
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from property grids by Browsable(false). It equals Rows.Count, so an empty table
        ''' gives 0.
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
        ''' Indexes by position in Rows. An index outside 0 to Count minus 1 raises an exception
        ''' from the row collection rather than returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_SELDALIXGenerateTrnClientHoldingEODRow
            Get
                Return CType(Me.Rows(index),sp_SELDALIXGenerateTrnClientHoldingEODRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row the caller has already built. Adding a row that is already in this table, or
        ''' that belongs to another table, makes Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_SELDALIXGenerateTrnClientHoldingEODRow(ByVal row As sp_SELDALIXGenerateTrnClientHoldingEODRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and appends a row in one call. The Decimal and Date parameters are value
        ''' types, so this overload cannot store DBNull in those columns; a caller who needs nulls
        ''' must build the row and use the other overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ' NewRow produces a detached row with this table's schema. It is not in Rows until the
            ' Add below.
            Dim rowsp_SELDALIXGenerateTrnClientHoldingEODRow As sp_SELDALIXGenerateTrnClientHoldingEODRow = CType(Me.NewRow,sp_SELDALIXGenerateTrnClientHoldingEODRow)
            ' The array order matches the parameter order. ItemArray assigns values by column
            ' position, not by name, so this order must stay in step with the table's column
            ' order, or values land in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {holding_no, holding_date, client_code, branch, BFECode, BFESubCode, fund_id, dividend_instruction, payment_mode_code, portfolio_code, fund_sub_acc, unit, entitled_unit, average_nav, m_average_nav, total_inv_unit, total_inv_amount, m_total_inv_amount, created_by, created_at, created_ip, updated_by, updated_at, updated_ip, parcel_id}
            ' Each value is converted to its column's type during assignment. A value that cannot
            ' be converted throws here, before the row is added, which leaves the table unchanged.
            rowsp_SELDALIXGenerateTrnClientHoldingEODRow.ItemArray = columnValuesArray
            ' Appending the row can still fail on constraints such as unique keys. In that case
            ' the row is built but not added.
            Me.Rows.Add(rowsp_SELDALIXGenerateTrnClientHoldingEODRow)
            Return rowsp_SELDALIXGenerateTrnClientHoldingEODRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema without rows and creates the new table through
        ''' CreateInstance. That is why the cast to this typed class succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As sp_SELDALIXGenerateTrnClientHoldingEODDataTable = CType(MyBase.Clone,sp_SELDALIXGenerateTrnClientHoldingEODDataTable)
            ' InitVars binds the clone's column fields to the clone's own columns, so its typed
            ' properties return the clone's DataColumn objects.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it needs a fresh table of the same kind, as in Clone.
        ''' Returning this class keeps copies strongly typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New sp_SELDALIXGenerateTrnClientHoldingEODDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds every cached column field by looking its name up in Columns. Call it after any
        ''' step that rebuilds the columns, such as cloning or deserializing, or the typed column
        ''' properties will not match the table's current columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookup goes by name, so the order of these lines does not matter. Renaming a
            ' column in the schema without updating the matching string here leaves the field, and
            ' its property, as Nothing.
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
            ' parcel_id is the last of the twenty-five fields bound here, matching the last value
            ' in the array built by the full Add overload.
            Me.columnparcel_id = MyBase.Columns("parcel_id")
        End Sub
        
    End Class
    
End Class
End Namespace
