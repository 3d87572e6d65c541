' Extends a typed DataSet with two nested table types. The first supplies the XML schema for its
' table: it describes a row-set element made of open XML Schema content plus a diffgram section,
' and registers the dataset's own schema in the caller's schema set unless a byte-identical copy
' is already there. The second is an end-of-day client holding table. It has constructors, one
' accessor per column, indexed typed row access, two ways to add rows, and cloning. Each accessor
' returns a cached column field filled by InitVars, so InitVars must run again whenever the table
' is rebuilt by deserialization or cloning.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            
            ''' <summary>
            ''' Builds the complex type an XML serializer uses for this table. It also makes sure
            ''' the dataset schema that the type's namespace attribute points to is present in xs.
            ''' The type is returned whether or not the schema was added. xs must not be Nothing,
            ''' because Contains is called on it directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and its
                ' serializable schema; no data from it is used.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first particle accepts any number of elements from the XML Schema namespace,
                ' so an inline schema can travel ahead of the data. Lax processing validates them
                ' only where a definition is available.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second particle requires at least one diffgram element. MaxOccurs keeps its
                ' default of one, so exactly one is expected.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' Two fixed attributes record the dataset namespace and the table type name. A
                ' reader of the schema can use them to map the element back to this table class.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' When no schema for this target namespace is in the set yet, the Contains test
                ' below fails and the schema is simply added.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1. Each candidate already in
                        ' the set is then serialized into s2 so the two can be compared byte for
                        ' byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes of a longer earlier
                            ' candidate from lingering past the end of a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A candidate whose serialized length differs cannot match, so it is
                            ' skipped without reading any bytes. For example, 4,210 bytes against
                            ' 4,198 bytes moves straight to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                ' Both streams were just written and sit at their ends, so they
                                ' are rewound before the byte-by-byte read.
                                s2.Position = 0
                                
                                ' Each test reads one byte from each stream, so both positions
                                ' advance together. The loop stops at the first unequal pair or at
                                ' the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match. The type is returned
                                ' at once and dsSchema is not added a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed in Finally so they are released even if writing a
                        ' schema throws partway through the scan.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when the namespace was absent or no candidate matched.
                ' Adding dsSchema here means a second call with the same set finds it and returns
                ' early.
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
            Inherits Global.System.Data.TypedTableBase(Of sp_SELDALIXGenerateTrnClientHoldingEODRow)
            
            ''' <summary>
            ''' Sets the table name first, then builds the columns in InitClass between BeginInit
            ''' and EndInit. This keeps the table in initialization mode until every column exists.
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
            ''' Copies settings, but not columns or rows, from an existing table. CaseSensitive,
            ''' Locale and Namespace are set only when they differ from the owning DataSet, so
            ''' values equal to the dataset's stay inherited. table.DataSet must not be Nothing,
            ''' because it is read in each of these three tests.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' For example, a table with CaseSensitive True inside a dataset with False gets
                ' True set explicitly. If both are False, nothing is assigned.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string names, so two culture objects with the
                ' same name count as equal and are not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without comparison, whatever the dataset
                ' holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns and rows from the serialized state.
            ''' InitVars must follow so the cached column fields point at those restored columns;
            ''' skipping it would leave every column accessor returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns the field cached by InitVars and does no lookup of its
            ''' own. A column renamed in the schema but not in InitVars therefore shows up here as
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property holding_noColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnholding_no
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property holding_dateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnholding_date
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnclient_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property branchColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbranch
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFECodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBFECode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFESubCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBFESubCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_idColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfund_id
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dividend_instructionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columndividend_instruction
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property payment_mode_codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnpayment_mode_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property portfolio_codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnportfolio_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_sub_accColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfund_sub_acc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property unitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnunit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property entitled_unitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnentitled_unit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property average_navColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnaverage_nav
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_average_navColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnm_average_nav
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property total_inv_unitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columntotal_inv_unit
                End Get
            End Property
            
            ''' <summary>
            ''' total_inv_amount and m_total_inv_amount, like the other paired columns, are separate
            ''' Decimal columns. Neither is computed from the other in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property total_inv_amountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columntotal_inv_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_total_inv_amountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnm_total_inv_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_byColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncreated_by
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_atColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncreated_at
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_ipColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncreated_ip
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_byColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnupdated_by
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_atColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnupdated_at
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_ipColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnupdated_ip
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property parcel_idColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnparcel_id
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property grids. The value is Rows.Count, which also counts rows
            ''' marked Deleted until their changes are accepted.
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
            ''' Default property, so table(i) returns the i-th row already cast to the typed row
            ''' class. An index outside 0 to Count-1 throws from Rows. A row that is not of the
            ''' typed class would fail the CType cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_SELDALIXGenerateTrnClientHoldingEODRow
                Get 
                    Return CType(Me.Rows(index),sp_SELDALIXGenerateTrnClientHoldingEODRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events use the typed handler, so subscribers receive the typed row for
            ''' change and delete notifications.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowChanging As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowChanged As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowDeleting As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowDeleted As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that already exists. It should come from this table's NewRow, because
            ''' Rows.Add rejects a row that belongs to another table or is already in this one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_SELDALIXGenerateTrnClientHoldingEODRow(ByVal row As sp_SELDALIXGenerateTrnClientHoldingEODRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and appends a row in one call and returns it so the caller can keep a
            ''' reference. The 25 parameters must stay in the table's column order, because values
            ''' are assigned by position.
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
                ' NewRow returns a detached row with this table's columns and defaults. The cast
                ' relies on the typed table producing rows of the typed class.
                Dim rowsp_SELDALIXGenerateTrnClientHoldingEODRow As sp_SELDALIXGenerateTrnClientHoldingEODRow = CType(Me.NewRow,sp_SELDALIXGenerateTrnClientHoldingEODRow)
                ' The array index is the column position. holding_no is at 0, unit at 11,
                ' created_at at 19 and parcel_id at 24, which gives 25 values for 25 columns.
                ' Swapping two arguments of the same type would put values in the wrong columns
                ' without any error.
                Dim columnValuesArray() As Object = New Object() {holding_no, holding_date, client_code, branch, BFECode, BFESubCode, fund_id, dividend_instruction, payment_mode_code, portfolio_code, fund_sub_acc, unit, entitled_unit, average_nav, m_average_nav, total_inv_unit, total_inv_amount, m_total_inv_amount, created_by, created_at, created_ip, updated_by, updated_at, updated_ip, parcel_id}
                ' Setting ItemArray while the row is still detached converts each value to its
                ' column's type. A value that cannot be converted throws here, before the row
                ' joins the table.
                rowsp_SELDALIXGenerateTrnClientHoldingEODRow.ItemArray = columnValuesArray
                ' Only after Rows.Add is the row part of the table, with state Added. Constraint
                ' checks on the table apply at this step.
                Me.Rows.Add(rowsp_SELDALIXGenerateTrnClientHoldingEODRow)
                Return rowsp_SELDALIXGenerateTrnClientHoldingEODRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema, without rows, into a new instance obtained
                ' from CreateInstance, so the cast to this class holds.
                Dim cln As sp_SELDALIXGenerateTrnClientHoldingEODDataTable = CType(MyBase.Clone,sp_SELDALIXGenerateTrnClientHoldingEODDataTable)
                ' Rebinding the cached fields makes the clone's accessors point at the clone's own
                ' columns rather than at columns of another table.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Clone and similar base operations call this to get an empty instance. Returning this
            ''' class is what lets those copies be cast back to the typed table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_SELDALIXGenerateTrnClientHoldingEODDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up every column by name and caches it for the accessors. It runs after
            ''' deserialization and after Clone, and the names must match the schema exactly. When a
            ''' name is absent the collection indexer returns Nothing, so the matching accessor
            ''' silently returns Nothing instead of failing here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The order of these assignments does not matter, since each lookup is
                ' independent. Only the names tie the fields to columns.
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
                ' parcel_id is the last column, which matches the last position in the array built
                ' by the add-row function.
                Me.columnparcel_id = MyBase.Columns("parcel_id")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
