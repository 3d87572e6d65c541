' A typed DataSet, DsProGenFo, is built from partial class parts. Here it gets the row-deleting
' hook, row removal and XML schema provider of SELDALIX_MstClntFBankDataTable, and the columns,
' constructors, accessors, row adding and cloning of SELDALIX_TrnTrustDataTable. The trust table
' creates twenty columns in InitClass and keeps a private field for each, which the read-only
' Column properties return. InitVars rebinds those fields by name wherever the columns already
' exist, as after deserialization or Clone. Rows come in through AddSELDALIX_TrnTrustRow, whose
' value array must follow the InitClass column order. The read-only flags, length limits and
' non-null currency set in InitClass are then enforced by DataTable when rows are filled, added or
' edited.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class SELDALIX_MstClntFBankDataTable
        Inherits TypedTableBase(Of SELDALIX_MstClntFBankRow)
        
        ''' <summary>
        ''' Calls the base deletion logic first, so the untyped RowDeleting event fires before the
        ''' typed one. An exception thrown by either handler propagates out of the delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' The typed event is raised only when at least one handler is attached, so no
            ' change-event object is built when nobody listens.
            If (Not (Me.SELDALIX_MstClntFBankRowDeletingEvent) Is Nothing) Then
                ' The cast assumes every row in this table is an SELDALIX_MstClntFBankRow. A row of
                ' any other class would make this throw while the delete is in progress.
                RaiseEvent SELDALIX_MstClntFBankRowDeleting(Me, New SELDALIX_MstClntFBankRowChangeEvent(CType(e.Row,SELDALIX_MstClntFBankRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted.
        ''' Unlike calling Delete on the row, it therefore leaves no pending delete for a later
        ''' adapter update. The row must belong to this table, otherwise the collection throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSELDALIX_MstClntFBankRow(ByVal row As SELDALIX_MstClntFBankRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the schema type that the XmlSchemaProvider attribute points XML serialization
        ''' at. The type is a sequence that allows schema-namespace content and requires a diffgram
        ''' element, plus two fixed attributes naming the DataSet namespace and this table type. As
        ''' a side effect it registers the DataSet's own schema in xs, unless a schema already
        ''' registered under the same target namespace passes the byte comparison below. That keeps
        ''' repeated calls from adding the same schema again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits zero to unbounded elements from the XML Schema namespace.
            ' Lax processing validates them only when a schema for them is available.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace;
            ' MaxOccurs keeps its default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed values mean any instance must carry exactly this namespace and this table
            ' class name in the two attributes.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_MstClntFBankDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' TargetNamespace of the DataSet schema is the key used to look for copies already
            ' held in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When nothing is registered under that namespace, the comparison is skipped and the
            ' schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the serialized candidate once. s2 is reused for each registered
                    ' schema and truncated with SetLength(0) before each write, so bytes from a
                    ' longer earlier schema cannot remain.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Registered schemas whose serialized length differs are passed over
                        ' without reading. For equal lengths, both streams are rewound and read in
                        ' step.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty: the condition itself advances both streams
                            ' one byte per test and stops at the end of s1 or at the first unequal
                            ' pair. For example, for two 3-byte streams holding the same bytes,
                            ' three matching reads leave s1.Position at 3, equal to s1.Length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the method returns
                            ' without adding dsSchema. The Finally block still closes both streams
                            ' on this early return.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the search returns early, runs through every
                    ' schema, or a Write throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or none of them matched. The DataSet
            ' schema is added, and the same type object is returned as on the early path.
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
        ''' Each column field is set either by InitClass, which creates the column, or by InitVars,
        ''' which finds it by name in an existing column set. The Column properties below only
        ''' return these fields.
        ''' </summary>
        Private columntrust_no As DataColumn
        
        Private columnclient_code As DataColumn
        
        Private columnbranch As DataColumn
        
        Private columnBFECode As DataColumn
        
        Private columnBFESubCode As DataColumn
        
        ''' <summary>
        ''' gross_amount and its os_, m_ and m_os_ variants are Integer columns, while the four nett
        ''' amount columns are Decimal. The parameters of AddSELDALIX_TrnTrustRow use the same
        ''' types.
        ''' </summary>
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
        
        ''' <summary>
        ''' created_at and updated_at are the only Date columns; the other audit columns hold
        ''' strings.
        ''' </summary>
        Private columncreated_at As DataColumn
        
        Private columncreated_ip As DataColumn
        
        Private columnupdated_by As DataColumn
        
        Private columnupdated_at As DataColumn
        
        Private columnupdated_ip As DataColumn
        
        ''' <summary>
        ''' Builds an empty table holding all twenty columns. InitClass runs between BeginInit and
        ''' EndInit, so the column additions and their settings happen inside the table's
        ''' initialization bracket.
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
        ''' Takes over the settings of an existing table. CaseSensitive, Locale and Namespace are
        ''' copied only when they differ from the owning DataSet's values, so a table that matched
        ''' its DataSet keeps following it. table must belong to a DataSet, since table.DataSet is
        ''' read without a check. No columns are created here, and the column fields stay Nothing
        ''' until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two separately obtained objects for
            ' the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, with no comparison against the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base restores columns and rows from info, and InitVars then points the column fields
        ''' at the restored columns. Without that call, every Column property would return Nothing
        ''' after deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like every Column property here, this returns the cached field rather than looking the
        ''' column up. It yields Nothing if neither InitClass nor InitVars has bound the field.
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
        ''' Rows.Count also includes rows marked Deleted that have not been accepted yet.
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_TrnTrustRow
            Get
                ' The index must lie between 0 and Count - 1. The cast assumes the row is an
                ' SELDALIX_TrnTrustRow.
                Return CType(Me.Rows(index),SELDALIX_TrnTrustRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed Changing, Changed, Deleting and Deleted events give handlers the row already
        ''' cast to SELDALIX_TrnTrustRow.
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
        ''' The row must be detached and created by this table's NewRow, because Rows.Add throws for
        ''' a row that already belongs to a table. Its currency must hold a value, since that column
        ''' rejects nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_TrnTrustRow(ByVal row As SELDALIX_TrnTrustRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row with NewRow, fills it through ItemArray, adds it and returns it. A string
        ''' longer than its column's MaxLength makes the call throw before the row reaches the
        ''' table; for example, a four-character currency exceeds the limit of 3.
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
            Dim rowSELDALIX_TrnTrustRow As SELDALIX_TrnTrustRow = CType(Me.NewRow,SELDALIX_TrnTrustRow)
            ' The order must match the column order in InitClass, twenty entries from trust_no to
            ' updated_ip. ItemArray assigns by position, so swapping two entries of the same type
            ' would store the values in the wrong columns without any error.
            Dim columnValuesArray() As Object = New Object() {trust_no, client_code, branch, BFECode, BFESubCode, gross_amount, os_gross_amount, nett_amount, os_nett_amount, m_gross_amount, m_os_gross_amount, m_nett_amount, m_os_nett_amount, currency, created_by, created_at, created_ip, updated_by, updated_at, updated_ip}
            rowSELDALIX_TrnTrustRow.ItemArray = columnValuesArray
            ' ItemArray skips entries that are Nothing, so passing Nothing for currency leaves it
            ' null, and Rows.Add then throws because that column disallows nulls.
            Me.Rows.Add(rowSELDALIX_TrnTrustRow)
            Return rowSELDALIX_TrnTrustRow
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance, so the cast to this class
        ''' succeeds. InitVars then rebinds the column fields by name to the columns that the clone
        ''' holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As SELDALIX_TrnTrustDataTable = CType(MyBase.Clone,SELDALIX_TrnTrustDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes base operations that create a new table of the same kind, such as Clone, produce
        ''' this typed class instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New SELDALIX_TrnTrustDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name through the Columns indexer, which returns Nothing for an
        ''' absent name. A missing column therefore leaves its field and property Nothing here
        ''' instead of raising an error.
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
        
        ''' <summary>
        ''' Creates the twenty columns in the order that AddSELDALIX_TrnTrustRow's value array
        ''' expects, then sets their constraints. Each column is mapped as an element and has no
        ''' expression, so it serializes as a child element and holds stored values, not computed
        ''' ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columntrust_no = New DataColumn("trust_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrust_no)
            Me.columnclient_code = New DataColumn("client_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_code)
            Me.columnbranch = New DataColumn("branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranch)
            Me.columnBFECode = New DataColumn("BFECode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFECode)
            Me.columnBFESubCode = New DataColumn("BFESubCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFESubCode)
            Me.columngross_amount = New DataColumn("gross_amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngross_amount)
            Me.columnos_gross_amount = New DataColumn("os_gross_amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnos_gross_amount)
            Me.columnnett_amount = New DataColumn("nett_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnett_amount)
            Me.columnos_nett_amount = New DataColumn("os_nett_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnos_nett_amount)
            Me.columnm_gross_amount = New DataColumn("m_gross_amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_gross_amount)
            Me.columnm_os_gross_amount = New DataColumn("m_os_gross_amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_os_gross_amount)
            Me.columnm_nett_amount = New DataColumn("m_nett_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_nett_amount)
            Me.columnm_os_nett_amount = New DataColumn("m_os_nett_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_os_nett_amount)
            Me.columncurrency = New DataColumn("currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency)
            Me.columncreated_by = New DataColumn("created_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_by)
            Me.columncreated_at = New DataColumn("created_at", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_at)
            Me.columncreated_ip = New DataColumn("created_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_ip)
            Me.columnupdated_by = New DataColumn("updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated_by)
            Me.columnupdated_at = New DataColumn("updated_at", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated_at)
            Me.columnupdated_ip = New DataColumn("updated_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated_ip)
            ' All columns except branch, BFECode and currency are read-only. Changing them through
            ' a row already added to the table throws.
            Me.columntrust_no.ReadOnly = true
            ' MaxLength caps string length in characters, and assigning a longer string throws; a
            ' 23-character trust_no, for example, exceeds the 22 allowed.
            Me.columntrust_no.MaxLength = 22
            Me.columnclient_code.ReadOnly = true
            Me.columnclient_code.MaxLength = 18
            Me.columnbranch.MaxLength = 50
            Me.columnBFECode.MaxLength = 50
            Me.columnBFESubCode.ReadOnly = true
            ' BFESubCode, created_ip, updated_by and updated_ip each accept at most one character,
            ' so any longer value is rejected on assignment.
            Me.columnBFESubCode.MaxLength = 1
            Me.columngross_amount.ReadOnly = true
            Me.columnos_gross_amount.ReadOnly = true
            Me.columnnett_amount.ReadOnly = true
            Me.columnos_nett_amount.ReadOnly = true
            Me.columnm_gross_amount.ReadOnly = true
            Me.columnm_os_gross_amount.ReadOnly = true
            Me.columnm_nett_amount.ReadOnly = true
            Me.columnm_os_nett_amount.ReadOnly = true
            ' currency is the only column that disallows nulls, and it holds at most three
            ' characters. It is also one of the three columns that stay editable after a row is
            ' added.
            Me.columncurrency.AllowDBNull = false
            Me.columncurrency.MaxLength = 3
            Me.columncreated_by.ReadOnly = true
            Me.columncreated_by.MaxLength = 3
            ' The Date and numeric columns get no length limit; only the read-only flag applies to
            ' them.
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
