' Finishes the row-event overrides and XML schema provider of the _AgentPaymentTrn table, then
' defines the typed LorvoVexPaymentSettlementTrn table inside the DsProAgyBo dataset. For the
' second table, one private field per column holds a DataColumn reference, and read-only
' properties hand those references out for typed access. The parameterless constructor sets up the
' columns. The serialization constructor and Clone instead call InitVars, which rebinds every
' field by column name, so InitVars must run after the columns exist. Rows are added either as
' prepared row objects or from twenty positional values, and single rows are found through the
' qPaymentID key.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class _AgentPaymentTrnDataTable
            Inherits TypedTableBase(Of _AgentPaymentTrnRow)
            
            ''' <summary>
            ''' Calls the base method first so ordinary DataTable RowChanging handlers run, then
            ''' raises the typed event. The cast assumes every row in this table is an
            ''' _AgentPaymentTrnRow; any other row type would throw InvalidCastException here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Testing the backing delegate field first means no typed event-args object is
                ' built when no handler is attached.
                If (Not (Me._AgentPaymentTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent _AgentPaymentTrnRowChanging(Me, New _AgentPaymentTrnRowChangeEvent(CType(e.Row,_AgentPaymentTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after the row is marked deleted, so typed handlers see the row in its Deleted
            ''' state; the base call comes first for the same reason as in OnRowChanging.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._AgentPaymentTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _AgentPaymentTrnRowDeleted(Me, New _AgentPaymentTrnRowChangeEvent(CType(e.Row,_AgentPaymentTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the deletion takes effect. This is the only typed notification in which
            ''' the row's values can still be read normally.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._AgentPaymentTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _AgentPaymentTrnRowDeleting(Me, New _AgentPaymentTrnRowChangeEvent(CType(e.Row,_AgentPaymentTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row outright rather than marking it Deleted. No pending
            ''' delete is left for a later update pass, so use the row's Delete method when the
            ''' database row must also go.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentPaymentTrnRow(ByVal row As _AgentPaymentTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' This is the schema provider named by XmlSchemaProviderAttribute for XML
            ''' serialization of the table. It returns a complex type made of a lax wildcard for XML
            ''' Schema content followed by a required diffgram element. As a side effect it makes
            ''' sure the dataset's own schema is in xs, adding it only when no byte-identical copy
            ''' is already registered under the same target namespace.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance is built only to read its Namespace and its
                ' serializable schema; no data is involved.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema part occur zero or
                ' more times, with no practical upper limit.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one diffgram element is
                ' expected after the optional schema content.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed-value attributes carry the dataset namespace and the table type
                ' name, so a reader of the schema can tell which typed table this complex type
                ' describes.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_AgentPaymentTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is what the deduplication check below compares against and
                ' what is finally added to xs.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds at least one schema for the
                ' same target namespace. Otherwise control drops straight to the Add call.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is serialized into s1 once. Each registered schema
                        ' is then serialized into s2 in turn, so equality means identical
                        ' serialized bytes, not merely the same namespace.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from a longer earlier
                            ' schema from trailing after a shorter one and skewing the length
                            ' test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap prefilter; streams of different lengths
                            ' cannot match, so the byte loop is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per pass, and the loop stops at
                                ' the end of s1 or at a mismatch. For two identical 3-byte streams
                                ' it reads three times and ends with Position 3 equal to Length 3;
                                ' with a mismatch on the first of three bytes it ends at Position
                                ' 1 and the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already registered. The type is returned without adding a
                                ' duplicate to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return above and any exception thrown by a Write
                        ' call.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no registered schema matched byte for
                ' byte; only then is the dataset schema added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexPaymentSettlementTrnDataTable
            Inherits TypedTableBase(Of LorvoVexPaymentSettlementTrnRow)
            
            ''' <summary>
            ''' This column's value is the single-element key passed to Rows.Find by
            ''' FindByqPaymentID. That lookup works only when the table's primary key is exactly
            ''' this one column.
            ''' </summary>
            Private columnqPaymentID As DataColumn
            
            Private columnqBatchID As DataColumn
            
            Private columnqTranID As DataColumn
            
            Private columnReferenceNo As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnBeneficiaryID As DataColumn
            
            Private columnBeneficiaryName As DataColumn
            
            Private columnBeneficiaryBankAcc As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnBICCode As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            ''' <summary>
            ''' Amount is the only Decimal column among the values accepted by
            ''' AddLorvoVexPaymentSettlementTrnRow; the others there are String or Date.
            ''' </summary>
            Private columnAmount As DataColumn
            
            Private columnPaymentType As DataColumn
            
            Private columnPaymentNo As DataColumn
            
            Private columnStatus As DataColumn
            
            ''' <summary>
            ''' UploadDate, PaymentDate and KeyInDate are taken as non-nullable Date values by the
            ''' positional Add method, so that overload cannot store DBNull in them.
            ''' </summary>
            Private columnUploadDate As DataColumn
            
            Private columnPaymentDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            ''' <summary>
            ''' Like every column field here, this stays Nothing until either the constructor's
            ''' InitClass call or InitVars assigns it. The accessor properties simply return the
            ''' field, so they return Nothing before that.
            ''' </summary>
            Private columnDebittingBankAcc As DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass runs. BeginInit and EndInit bracket the
            ''' column setup so the DataTable defers its initialization checks until every column is
            ''' in place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexPaymentSettlementTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another DataTable without copying columns or rows,
            ''' and does not call InitVars. table.DataSet is dereferenced, so the source table must
            ''' belong to a dataset or a NullReferenceException is thrown.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when the source table differs
                ' from its dataset. Where they match, the new table keeps following its own
                ' containing dataset's value instead of pinning a copy.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two distinct CultureInfo objects
                ' for the same culture count as equal and leave Locale untouched.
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
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the columns from the serialized data. InitVars
                ' then binds the fields to them; skipping it would leave every column accessor
                ' returning Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors give typed code direct DataColumn references, for example for
            ''' indexing rows by column or for checking nulls, instead of repeating string column
            ''' names.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qPaymentIDColumn() As DataColumn
                Get
                    Return Me.columnqPaymentID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBatchIDColumn() As DataColumn
                Get
                    Return Me.columnqBatchID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTranIDColumn() As DataColumn
                Get
                    Return Me.columnqTranID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReferenceNoColumn() As DataColumn
                Get
                    Return Me.columnReferenceNo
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
            Public ReadOnly Property BeneficiaryIDColumn() As DataColumn
                Get
                    Return Me.columnBeneficiaryID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BeneficiaryNameColumn() As DataColumn
                Get
                    Return Me.columnBeneficiaryName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BeneficiaryBankAccColumn() As DataColumn
                Get
                    Return Me.columnBeneficiaryBankAcc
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
            Public ReadOnly Property BICCodeColumn() As DataColumn
                Get
                    Return Me.columnBICCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentTypeColumn() As DataColumn
                Get
                    Return Me.columnPaymentType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentNoColumn() As DataColumn
                Get
                    Return Me.columnPaymentNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadDateColumn() As DataColumn
                Get
                    Return Me.columnUploadDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentDateColumn() As DataColumn
                Get
                    Return Me.columnPaymentDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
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
            Public ReadOnly Property DebittingBankAccColumn() As DataColumn
                Get
                    Return Me.columnDebittingBankAcc
                End Get
            End Property
            
            ''' <summary>
            ''' Count is Rows.Count, including rows marked Deleted but not yet accepted.
            ''' Browsable(False) keeps it out of designer property grids.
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
            ''' Indexing goes straight to Rows, so an out-of-range index throws from the row
            ''' collection. The cast assumes each row was created by this table's NewRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexPaymentSettlementTrnRow
                Get
                    Return CType(Me.Rows(index),LorvoVexPaymentSettlementTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are typed counterparts of the DataTable row events; handlers
            ''' receive the row already cast to LorvoVexPaymentSettlementTrnRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPaymentSettlementTrnRowChanging As LorvoVexPaymentSettlementTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPaymentSettlementTrnRowChanged As LorvoVexPaymentSettlementTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPaymentSettlementTrnRowDeleting As LorvoVexPaymentSettlementTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPaymentSettlementTrnRowDeleted As LorvoVexPaymentSettlementTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already be attached.
            ''' Rows.Add rejects a row owned by another table and raises the normal change events
            ''' and constraint checks.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexPaymentSettlementTrnRow(ByVal row As LorvoVexPaymentSettlementTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, fills all twenty columns from the arguments in order and attaches it,
            ''' returning the attached row for further use.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexPaymentSettlementTrnRow( _
                        ByVal qPaymentID As String,  _
                        ByVal qBatchID As String,  _
                        ByVal qTranID As String,  _
                        ByVal ReferenceNo As String,  _
                        ByVal qFundCode As String,  _
                        ByVal BeneficiaryID As String,  _
                        ByVal BeneficiaryName As String,  _
                        ByVal BeneficiaryBankAcc As String,  _
                        ByVal qCPCode As String,  _
                        ByVal BICCode As String,  _
                        ByVal qCurrencyCode As String,  _
                        ByVal Amount As Decimal,  _
                        ByVal PaymentType As String,  _
                        ByVal PaymentNo As String,  _
                        ByVal Status As String,  _
                        ByVal UploadDate As Date,  _
                        ByVal PaymentDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal DebittingBankAcc As String) As LorvoVexPaymentSettlementTrnRow
                ' NewRow creates the row with this table's schema and column defaults, and the
                ' cast works because CreateInstance makes the table produce typed rows.
                Dim rowLorvoVexPaymentSettlementTrnRow As LorvoVexPaymentSettlementTrnRow = CType(Me.NewRow,LorvoVexPaymentSettlementTrnRow)
                ' ItemArray assigns by ordinal, so this array order must match the table's column
                ' order exactly. For example, Amount, the twelfth value, lands in ordinal 11, and
                ' reordering the columns without reordering this array would store values in the
                ' wrong columns.
                Dim columnValuesArray() As Object = New Object() {qPaymentID, qBatchID, qTranID, ReferenceNo, qFundCode, BeneficiaryID, BeneficiaryName, BeneficiaryBankAcc, qCPCode, BICCode, qCurrencyCode, Amount, PaymentType, PaymentNo, Status, UploadDate, PaymentDate, KeyInBy, KeyInDate, DebittingBankAcc}
                rowLorvoVexPaymentSettlementTrnRow.ItemArray = columnValuesArray
                ' Adding checks constraints. If qPaymentID is the primary key, as FindByqPaymentID
                ' requires, a duplicate qPaymentID throws a ConstraintException and the row is not
                ' added.
                Me.Rows.Add(rowLorvoVexPaymentSettlementTrnRow)
                Return rowLorvoVexPaymentSettlementTrnRow
            End Function
            
            ''' <summary>
            ''' Rows.Find returns Nothing when no row has this key, and throws
            ''' MissingPrimaryKeyException if the table has no primary key defined.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqPaymentID(ByVal qPaymentID As String) As LorvoVexPaymentSettlementTrnRow
                Return CType(Me.Rows.Find(New Object() {qPaymentID}),LorvoVexPaymentSettlementTrnRow)
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance and copies the column
            ''' structure but not the rows. InitVars then points the clone's fields at its own
            ''' columns; without it they would stay Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As LorvoVexPaymentSettlementTrnDataTable = CType(MyBase.Clone,LorvoVexPaymentSettlementTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Returning the typed class here is what lets Clone and related base operations
            ''' produce LorvoVexPaymentSettlementTrnDataTable instances, so the cast in Clone
            ''' succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New LorvoVexPaymentSettlementTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each field by looking up its column name. A name absent from the collection
            ''' leaves that field Nothing rather than throwing, so renaming a column means changing
            ''' the string here too.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqPaymentID = MyBase.Columns("qPaymentID")
                Me.columnqBatchID = MyBase.Columns("qBatchID")
                Me.columnqTranID = MyBase.Columns("qTranID")
                Me.columnReferenceNo = MyBase.Columns("ReferenceNo")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnBeneficiaryID = MyBase.Columns("BeneficiaryID")
                Me.columnBeneficiaryName = MyBase.Columns("BeneficiaryName")
                Me.columnBeneficiaryBankAcc = MyBase.Columns("BeneficiaryBankAcc")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnBICCode = MyBase.Columns("BICCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnPaymentType = MyBase.Columns("PaymentType")
                Me.columnPaymentNo = MyBase.Columns("PaymentNo")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnUploadDate = MyBase.Columns("UploadDate")
                Me.columnPaymentDate = MyBase.Columns("PaymentDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnDebittingBankAcc = MyBase.Columns("DebittingBankAcc")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
