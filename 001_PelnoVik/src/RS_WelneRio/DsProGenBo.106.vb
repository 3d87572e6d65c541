' Extends the typed DataSet DsProGenBo with two nested table classes. The first nested class
' supplies an XML schema for the available-holding table. It builds a complex type and makes sure
' the dataset's own schema is registered in the caller's XmlSchemaSet exactly once, comparing
' serialized bytes to detect an identical schema already there. The second class is the typed
' end-of-day holding table: its constructors set table-level settings, InitVars binds twenty-five
' private column fields by name, and read-only properties, the indexer and the Add overloads
' expose those columns and typed rows. Clone and the deserialization constructor both run InitVars
' after the base class has rebuilt the columns, because the fields are otherwise left unset.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
        
        ''' <summary>
        ''' Builds the XML schema type for this table as a sequence of any number of elements from
        ''' the XML Schema namespace followed by one required diffgram element, with two fixed
        ''' attributes carrying the dataset namespace and this table's type name. It then adds the
        ''' dataset's schema to xs unless a byte-identical schema with the same target namespace is
        ''' already registered. Both paths return the same type object, so callers get the same
        ''' result whether or not xs changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its Namespace and its serializable
            ' schema; no rows or tables from it are used.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema section appear zero or
            ' many times, which is how an unbounded count is expressed through this Decimal
            ' property.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates the matched content when a schema for it is available and
            ' skips it otherwise, so unknown schema elements do not fail validation.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' after the schema content.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue ties the attribute to the dataset's Namespace, so instance documents must
            ' carry that exact value.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is what gets compared against, and possibly added to, the
            ' caller's schema set; its TargetNamespace selects which existing schemas are
            ' candidates.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison only runs when xs already holds schemas for this target
            ' namespace; otherwise control falls straight through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 receives the dataset schema once and is reused for every comparison, while s2
                ' is rewritten for each candidate schema.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each Write discards the previous candidate's bytes,
                        ' so the length check and the byte loop see only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for schemas that cannot
                        ' match; for example, 4000 bytes against 4012 bytes moves on at once.
                        If (s1.Length = s2.Length) Then
                            ' Both streams were left at their end by Write, so their positions are
                            ' rewound before reading byte by byte.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream and continues while they
                            ' are equal. AndAlso stops reading once s1 is exhausted, so no read
                            ' happens past the end. For two identical 3-byte streams, three passes
                            ' leave s1.Position at 3, equal to its length; if the second bytes
                            ' differ, the loop stops with Position at 2.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position reaching Length means every byte matched. The method
                            ' returns early without adding, which keeps the same schema from being
                            ' registered twice in xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop and any exception thrown by Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema shares the target namespace or none was byte-identical, so
            ' the dataset schema is added to xs before the type is returned.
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
        ''' The column fields cache the DataColumn objects of this table. They are Nothing until
        ''' InitVars runs and must be rebound whenever the Columns collection is rebuilt.
        ''' </summary>
        Private columnholding_no As Global.System.Data.DataColumn
        
        Private columnholding_date As Global.System.Data.DataColumn
        
        Private columnclient_code As Global.System.Data.DataColumn
        
        Private columnbranch As Global.System.Data.DataColumn
        
        Private columnBFECode As Global.System.Data.DataColumn
        
        Private columnBFESubCode As Global.System.Data.DataColumn
        
        Private columnfund_id As Global.System.Data.DataColumn
        
        Private columndividend_instruction As Global.System.Data.DataColumn
        
        Private columnpayment_mode_code As Global.System.Data.DataColumn
        
        Private columnportfolio_code As Global.System.Data.DataColumn
        
        Private columnfund_sub_acc As Global.System.Data.DataColumn
        
        Private columnunit As Global.System.Data.DataColumn
        
        Private columnentitled_unit As Global.System.Data.DataColumn
        
        Private columnaverage_nav As Global.System.Data.DataColumn
        
        Private columnm_average_nav As Global.System.Data.DataColumn
        
        Private columntotal_inv_unit As Global.System.Data.DataColumn
        
        Private columntotal_inv_amount As Global.System.Data.DataColumn
        
        Private columnm_total_inv_amount As Global.System.Data.DataColumn
        
        Private columncreated_by As Global.System.Data.DataColumn
        
        Private columncreated_at As Global.System.Data.DataColumn
        
        Private columncreated_ip As Global.System.Data.DataColumn
        
        Private columnupdated_by As Global.System.Data.DataColumn
        
        Private columnupdated_at As Global.System.Data.DataColumn
        
        Private columnupdated_ip As Global.System.Data.DataColumn
        
        Private columnparcel_id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before initialization. BeginInit and EndInit put the table into
            ' initialization mode while InitClass runs and take it out again afterwards.
            MyBase.New
            Me.TableName = "sp_SELDALIXGenerateTrnClientHoldingEOD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's values, so a table that inherited a setting keeps inheriting it instead of
            ' fixing the current value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two CultureInfo objects with the same
            ' name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since the dataset's value is
            ' not compared for them.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_SELDALIXGenerateTrnClientHoldingEODRow
            Get
                Return CType(Me.Rows(index),sp_SELDALIXGenerateTrnClientHoldingEODRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowChanging As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowChanged As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowDeleting As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowDeleted As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_SELDALIXGenerateTrnClientHoldingEODRow(ByVal row As sp_SELDALIXGenerateTrnClientHoldingEODRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_SELDALIXGenerateTrnClientHoldingEODRow(ByVal holding_no As String, ByVal holding_date As String, ByVal client_code As String, ByVal branch As String, ByVal BFECode As String, ByVal BFESubCode As String, ByVal fund_id As String, ByVal dividend_instruction As String, ByVal payment_mode_code As String, ByVal portfolio_code As String, ByVal fund_sub_acc As String, ByVal unit As Decimal, ByVal entitled_unit As Decimal, ByVal average_nav As Decimal, ByVal m_average_nav As Decimal, ByVal total_inv_unit As Decimal, ByVal total_inv_amount As Decimal, ByVal m_total_inv_amount As Decimal, ByVal created_by As String, ByVal created_at As Date, ByVal created_ip As String, ByVal updated_by As String, ByVal updated_at As String, ByVal updated_ip As String, ByVal parcel_id As String) As sp_SELDALIXGenerateTrnClientHoldingEODRow
            Dim rowsp_SELDALIXGenerateTrnClientHoldingEODRow As sp_SELDALIXGenerateTrnClientHoldingEODRow = CType(Me.NewRow,sp_SELDALIXGenerateTrnClientHoldingEODRow)
            ' The array order must match the table's column order, because ItemArray assigns by
            ' position: holding_no goes to column 0, unit to column 11 and parcel_id to column 24.
            Dim columnValuesArray() As Object = New Object() {holding_no, holding_date, client_code, branch, BFECode, BFESubCode, fund_id, dividend_instruction, payment_mode_code, portfolio_code, fund_sub_acc, unit, entitled_unit, average_nav, m_average_nav, total_inv_unit, total_inv_amount, m_total_inv_amount, created_by, created_at, created_ip, updated_by, updated_at, updated_ip, parcel_id}
            ' ItemArray converts each value to its column's type. A value that cannot be converted
            ' throws here, before the row is added, so the table is left unchanged.
            rowsp_SELDALIXGenerateTrnClientHoldingEODRow.ItemArray = columnValuesArray
            ' Constraints such as unique keys or non-null columns are checked when the row joins
            ' the collection, so a violating row throws here and is not added.
            Me.Rows.Add(rowsp_SELDALIXGenerateTrnClientHoldingEODRow)
            Return rowsp_SELDALIXGenerateTrnClientHoldingEODRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_SELDALIXGenerateTrnClientHoldingEODDataTable = CType(MyBase.Clone,sp_SELDALIXGenerateTrnClientHoldingEODDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_SELDALIXGenerateTrnClientHoldingEODDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
