' Defines typed ADO.NET tables nested in the DsProGenGST DataSet: a payment-type table keyed by
' qPaymentType that holds debit and credit GL codes, and a payment-transaction table with invoice,
' fund, amount, date and flag columns. Columns are built once by InitClass and re-bound to the
' per-column fields by InitVars after cloning or deserialization, so the typed accessors match the
' columns the instance actually holds. New rows come from NewRow, which NewRowFromBuilder turns
' into the typed row class. Base row events are re-raised as typed events, and GetTypedTableSchema
' gives the XML serializer its schema, adding the DataSet schema to the caller's set only when no
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVORateRef
Partial Public Class DsProGenGST
    Inherits DataSet
    
    Partial Public Class BoAAAGSTPmtTypeCalsavoDataTable
        Inherits TypedTableBase(Of BoAAAGSTPmtTypeCalsavoRow)
        
        ''' <summary>
        ''' Raised by OnRowDeleted after the base DataTable handling has run, and only when at least
        ''' one handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGSTPmtTypeCalsavoRowDeleted As BoAAAGSTPmtTypeCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that already exists, usually one from NewBoAAAGSTPmtTypeCalsavoRow. Rows.Add
        ''' checks the primary-key constraint on qPaymentType and the non-null columns, so a
        ''' duplicate key or a missing required value throws, and the row is not added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAGSTPmtTypeCalsavoRow(ByVal row As BoAAAGSTPmtTypeCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call, and returns it so the caller can keep editing
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAGSTPmtTypeCalsavoRow(ByVal qPaymentType As String, ByVal DebitGLCode As String, ByVal CreditGLCode As String, ByVal Description As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAAGSTPmtTypeCalsavoRow
            Dim rowBoAAAGSTPmtTypeCalsavoRow As BoAAAGSTPmtTypeCalsavoRow = CType(Me.NewRow,BoAAAGSTPmtTypeCalsavoRow)
            ' The values must follow the column order that InitClass creates. If columns are
            ' reordered there, every value here lands in the wrong column without any error, and a
            ' Date can reach a string column.
            Dim columnValuesArray() As Object = New Object() {qPaymentType, DebitGLCode, CreditGLCode, Description, KeyInDate, KeyInBy}
            ' Assigning ItemArray converts each value to its column type and applies MaxLength.
            ' For example, a six-character qPaymentType exceeds the limit of 5 and is rejected
            ' before the row is added.
            rowBoAAAGSTPmtTypeCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoAAAGSTPmtTypeCalsavoRow)
            Return rowBoAAAGSTPmtTypeCalsavoRow
        End Function
        
        ''' <summary>
        ''' Rows.Find needs a primary key, which Constraint1 in InitClass provides on qPaymentType.
        ''' The method returns Nothing when no row matches, and the comparison follows the table's
        ''' CaseSensitive setting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqPaymentType(ByVal qPaymentType As String) As BoAAAGSTPmtTypeCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qPaymentType}),BoAAAGSTPmtTypeCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema without data into an instance made by CreateInstance.
        ''' InitVars then points the column fields at the clone's own columns, so the typed
        ''' properties on the clone do not stay empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As BoAAAGSTPmtTypeCalsavoDataTable = CType(MyBase.Clone,BoAAAGSTPmtTypeCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base Clone and Copy produce this typed class rather than a plain DataTable,
            ' which the cast in Clone depends on.
            Return New BoAAAGSTPmtTypeCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqPaymentType = MyBase.Columns("qPaymentType")
            Me.columnDebitGLCode = MyBase.Columns("DebitGLCode")
            Me.columnCreditGLCode = MyBase.Columns("CreditGLCode")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqPaymentType = New DataColumn("qPaymentType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqPaymentType)
            Me.columnDebitGLCode = New DataColumn("DebitGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebitGLCode)
            Me.columnCreditGLCode = New DataColumn("CreditGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditGLCode)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True marks this unique constraint as the primary key. That is what lets
            ' Rows.Find and FindByqPaymentType work.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqPaymentType}, true))
            Me.columnqPaymentType.AllowDBNull = false
            Me.columnqPaymentType.Unique = true
            ' MaxLength counts characters: 5 for the payment type, 6 for each GL code, 500 for the
            ' description and 20 for KeyInBy. KeyInDate is a Date, so it has no length limit.
            Me.columnqPaymentType.MaxLength = 5
            Me.columnDebitGLCode.AllowDBNull = false
            Me.columnDebitGLCode.MaxLength = 6
            Me.columnCreditGLCode.AllowDBNull = false
            Me.columnCreditGLCode.MaxLength = 6
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAGSTPmtTypeCalsavoRow() As BoAAAGSTPmtTypeCalsavoRow
            ' The row is created detached; it joins the table only when passed to
            ' AddBoAAAGSTPmtTypeCalsavoRow.
            Return CType(Me.NewRow,BoAAAGSTPmtTypeCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This makes NewRow return the typed row, which the casts in NewBoAAAGSTPmtTypeCalsavoRow
            ' and the add method rely on.
            Return New BoAAAGSTPmtTypeCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' The base class uses this type when it needs to create arrays of this table's rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(BoAAAGSTPmtTypeCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, so subscribers to the plain DataTable RowChanged event are
        ''' notified before the typed event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden backing field of the event is Nothing when nobody has subscribed, so the
            ' event arguments are only allocated when someone listens. The cast of e.Row assumes
            ' that every row in the table is the typed row.
            If (Not (Me.BoAAAGSTPmtTypeCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAGSTPmtTypeCalsavoRowChanged(Me, New BoAAAGSTPmtTypeCalsavoRowChangeEvent(CType(e.Row,BoAAAGSTPmtTypeCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed. An exception thrown from a handler propagates out
        ''' of the operation that caused the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAGSTPmtTypeCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAGSTPmtTypeCalsavoRowChanging(Me, New BoAAAGSTPmtTypeCalsavoRowChangeEvent(CType(e.Row,BoAAAGSTPmtTypeCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row is marked deleted, so its current values can no longer be read,
        ''' only its original version.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAGSTPmtTypeCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAGSTPmtTypeCalsavoRowDeleted(Me, New BoAAAGSTPmtTypeCalsavoRowChangeEvent(CType(e.Row,BoAAAGSTPmtTypeCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's current values are still readable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAGSTPmtTypeCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAGSTPmtTypeCalsavoRowDeleting(Me, New BoAAAGSTPmtTypeCalsavoRowChangeEvent(CType(e.Row,BoAAAGSTPmtTypeCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely. This differs from calling
        ''' Delete on the row, which only marks it Deleted, so a removed row leaves no pending
        ''' deletion for a data adapter to send.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAGSTPmtTypeCalsavoRow(ByVal row As BoAAAGSTPmtTypeCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' The XML serializer calls this method to get the table's schema type. The method returns
        ''' a complex type whose sequence allows any number of elements from the XML Schema
        ''' namespace followed by one required diffgram element, both validated laxly. The namespace
        ''' and tableTypeName attributes are fixed so that the reader can rebuild this typed table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            ' A new DsProGenGST is created only to read its namespace and its serializable schema.
            Dim ds As DsProGenGST = New DsProGenGST()
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAAGSTPmtTypeCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the caller's set already has schemas for the same target namespace, each one is
            ' written out and compared with this DataSet's schema, so an identical schema is not
            ' added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' Clears the second stream before each candidate is written, so an earlier
                        ' candidate's bytes do not remain after the new one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so the byte comparison is
                        ' skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test. For example, with two
                            ' 10-byte schemas that first differ at the fourth byte, the loop stops
                            ' with s1.Position at 4, not 10.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The schema is
                            ' already in the set, so the type is returned without adding it.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from the set or no candidate matched byte for
            ' byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAGSTPaymentTrnDataTable
        Inherits TypedTableBase(Of BoAAAGSTPaymentTrnRow)
        
        ''' <summary>
        ''' Column fields returned by the ...Column properties. The parameterless constructor runs
        ''' InitClass, and the deserialization constructor runs InitVars.
        ''' </summary>
        Private columnqInvNo As DataColumn
        
        Private columnOriginalInv As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqPaymentType As DataColumn
        
        Private columnqRecType As DataColumn
        
        Private columnPayDate As DataColumn
        
        Private columnServAmt As DataColumn
        
        Private columnGSTAmt As DataColumn
        
        Private columnSettCurrency As DataColumn
        
        Private columnTaxCode As DataColumn
        
        Private columnqCPCode As DataColumn
        
        Private columnCPGSTNo As DataColumn
        
        Private columnRemarks As DataColumn
        
        Private columnEntryDate As DataColumn
        
        Private columnCancelDate As DataColumn
        
        Private columnUploadFlag As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so the columns and constraints added during
        ''' setup are treated as a single initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoAAAGSTPaymentTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but does not call InitClass.
        ''' CaseSensitive, Locale and Namespace are set only where the source table differs from its
        ''' DataSet, so otherwise they keep following the DataSet. The source table must belong to a
        ''' DataSet, because table.DataSet is dereferenced here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
        ''' The base constructor restores the schema and data from the serialized form. InitVars
        ''' then binds the column fields to the restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties return the table's DataColumn objects, for use in column-based row
        ''' access, in expressions and in Select filters, without repeating column names as strings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvNoColumn() As DataColumn
            Get
                Return Me.columnqInvNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OriginalInvColumn() As DataColumn
            Get
                Return Me.columnOriginalInv
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qPaymentTypeColumn() As DataColumn
            Get
                Return Me.columnqPaymentType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRecTypeColumn() As DataColumn
            Get
                Return Me.columnqRecType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayDateColumn() As DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServAmtColumn() As DataColumn
            Get
                Return Me.columnServAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTAmtColumn() As DataColumn
            Get
                Return Me.columnGSTAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxCodeColumn() As DataColumn
            Get
                Return Me.columnTaxCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPGSTNoColumn() As DataColumn
            Get
                Return Me.columnCPGSTNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EntryDateColumn() As DataColumn
            Get
                Return Me.columnEntryDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CancelDateColumn() As DataColumn
            Get
                Return Me.columnCancelDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UploadFlagColumn() As DataColumn
            Get
                Return Me.columnUploadFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides this property from designer property grids. The count includes
        ''' rows marked Deleted, because they stay in Rows until changes are accepted.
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
        ''' The index is zero-based. An index outside the range of Rows throws, and the cast assumes
        ''' that every row in the table is a BoAAAGSTPaymentTrnRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAGSTPaymentTrnRow
            Get
                Return CType(Me.Rows(index),BoAAAGSTPaymentTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging, carrying the row as a BoAAAGSTPaymentTrnRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGSTPaymentTrnRowChanging As BoAAAGSTPaymentTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowChanged, carrying the row and the action that was applied.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGSTPaymentTrnRowChanged As BoAAAGSTPaymentTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowDeleting, raised while the row's values are still readable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGSTPaymentTrnRowDeleting As BoAAAGSTPaymentTrnRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
