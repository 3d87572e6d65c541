' Part of a typed DataSet that holds two strongly typed tables: the row-handling and XML-schema
' members of sp_GenerateCreditNoteDataTable, and the column wiring, constructors, accessors,
' events and add method of LorvoVexExpPaymentTrnDataTable. Rows come from the base DataTable
' through NewRow, which calls the overridden NewRowFromBuilder, so every row such a table creates
' is of its typed row class. The base class sends change and delete notifications through the
' OnRow... overrides, and each override forwards them as a typed event carrying the cast row. When
' the table is serialized through XmlSerializer, GetTypedTableSchema describes it as a wildcard
' schema plus a diffgram and adds the dataset's own schema to the shared XmlSchemaSet. The
' LorvoVexExpPaymentTrn table keeps one DataColumn reference per column, which its constructors
' set up through InitClass or InitVars and its read-only properties hand out.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization
Imports System.ServiceModel
Imports RiskkCommonLib

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class sp_GenerateCreditNoteDataTable
            Inherits TypedTableBase(Of sp_GenerateCreditNoteRow)
            
            ''' <summary>
            ''' Creates a detached row with this table's schema and defaults; it is not in Rows
            ''' until added, so it takes part in no change tracking and no row events fire for it
            ''' yet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenerateCreditNoteRow() As sp_GenerateCreditNoteRow
                ' The cast cannot fail because the base NewRow builds its rows through
                ' NewRowFromBuilder below, which always returns sp_GenerateCreditNoteRow.
                Return CType(Me.NewRow,sp_GenerateCreditNoteRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it materializes a row, from NewRow, from loading data,
            ''' or from merging, so overriding it is what makes every row in this table the typed
            ''' class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The builder is supplied by the DataTable itself and ties the row to this table's
                ' columns and record storage; it cannot be made from outside code.
                Return New sp_GenerateCreditNoteRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it has to create typed arrays of
            ''' rows, as in Select or GetErrors results, so it must stay in step with
            ''' NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GenerateCreditNoteRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first so the untyped RowChanged event, and anything listening
                ' at the DataSet level, sees the change before the typed event does.
                MyBase.OnRowChanged(e)
                ' VB generates a hidden field named after the event with the suffix Event; testing
                ' it for Nothing skips building the event-args object when no handler is attached.
                If (Not (Me.sp_GenerateCreditNoteRowChangedEvent) Is Nothing) Then
                    ' e.Action is passed on unchanged, so handlers can tell an Add from a Change,
                    ' Commit or Rollback; the cast relies on every row in this table being the
                    ' typed class.
                    RaiseEvent sp_GenerateCreditNoteRowChanged(Me, New sp_GenerateCreditNoteRowChangeEvent(CType(e.Row,sp_GenerateCreditNoteRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing fires before the new values are committed; an exception thrown by a
                ' handler propagates out of the call that is changing the row, so handlers can use
                ' it to refuse a change.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenerateCreditNoteRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateCreditNoteRowChanging(Me, New sp_GenerateCreditNoteRowChangeEvent(CType(e.Row,sp_GenerateCreditNoteRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time Deleted fires the row is in the Deleted state, so a handler reading
                ' its current values gets an exception; only DataRowVersion.Original values can
                ' still be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenerateCreditNoteRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateCreditNoteRowDeleted(Me, New sp_GenerateCreditNoteRowChangeEvent(CType(e.Row,sp_GenerateCreditNoteRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires while the row still has current values, which makes it the place
                ' to inspect a row before it is marked deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenerateCreditNoteRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateCreditNoteRowDeleting(Me, New sp_GenerateCreditNoteRowChangeEvent(CType(e.Row,sp_GenerateCreditNoteRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenerateCreditNoteRow(ByVal row As sp_GenerateCreditNoteRow)
                ' Rows.Remove detaches the row outright rather than marking it Deleted, so unlike
                ' calling Delete on the row there is nothing left for a data adapter to send as a
                ' delete.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by XmlSchemaProviderAttribute, so XmlSerializer and WCF call it to get the
            ''' table's XML type; it returns the complex type and, as a side effect, makes sure the
            ''' dataset schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                ' The type is built as a sequence of two wildcards rather than one element per
                ' column, because the table is written as an inline schema followed by a diffgram
                ' of the data.
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence
                ' A fresh dataset instance is created only to read its Namespace and its
                ' serializable schema; none of its data is used.
                Dim ds As DsProGenGST = New DsProGenGST
                ' First wildcard: any number of elements, zero included, from the XML Schema
                ' namespace, which is where the inline schema of the table goes; Lax means they
                ' are validated only when a schema for them is known.
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: exactly one element from the diffgram namespace, since
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1; it carries the row data
                ' with original and current values.
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes have fixed values, so a reader of the schema can tell which
                ' dataset namespace and which typed table class the XML belongs to.
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenerateCreditNoteDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The full dataset schema; it is what gets registered in xs so other types that
                ' refer to this namespace can resolve it.
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema set may already hold a schema for this target namespace, for example
                ' when several tables of the same dataset are described in one pass, so the
                ' existing ones are compared first to avoid adding the same schema twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream
                    Try 
                        Dim schema As Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1 and then compared against
                        ' each candidate written into s2.
                        dsSchema.Write(s1)
                        Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Schema.XmlSchema)
                            ' SetLength(0) empties s2 so each candidate is written into a clean
                            ' buffer instead of being appended to the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose written forms differ in length cannot be equal, so the
                            ' byte comparison only runs when the lengths agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step while their bytes agree; for two
                                ' 3-byte streams that match throughout, the loop stops with
                                ' s1.Position at 3, equal to s1.Length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, meaning an identical
                                ' schema is already in the set.
                                If (s1.Position = s1.Length) Then
                                    ' Returns without adding, leaving xs unchanged; the Finally
                                    ' block still closes both streams.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on every exit from the Try, the early Return
                        ' included, so both memory streams are closed however the loop ends.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the target namespace or when none of those
                ' schemas matched byte for byte; the dataset schema is then added to the shared
                ' set.
                xs.Add(dsSchema)
                ' The same complex type is returned whether or not the schema was added, so
                ' callers get an identical description of the table either way.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexExpPaymentTrnDataTable
            Inherits TypedTableBase(Of LorvoVexExpPaymentTrnRow)
            
            ''' <summary>
            ''' Each column field holds the DataColumn object for one column, so the accessor
            ''' properties below hand out the column without a name lookup; the fields are only as
            ''' current as the last InitClass or InitVars call made them.
            ''' </summary>
            Private columnqPaymentID As DataColumn
            
            Private columnInvoiceDate As DataColumn
            
            Private columnPaymentDate As DataColumn
            
            Private columnPaymentPeriod As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqExpType As DataColumn
            
            Private columnqPayeeCode As DataColumn
            
            Private columnInvoiceNo As DataColumn
            
            Private columnPVExpTypeDesc As DataColumn
            
            Private columnExtraDesc As DataColumn
            
            Private columnPayeeBankAccNo As DataColumn
            
            Private columnPayeeBankAccName As DataColumn
            
            Private columnPayeeBankCPCode As DataColumn
            
            Private columnPayeeEmail As DataColumn
            
            Private columnAccrualCurrency As DataColumn
            
            Private columnPayCurrency As DataColumn
            
            Private columnPaymentMode As DataColumn
            
            Private columnAmount As DataColumn
            
            Private columnMngRebate As DataColumn
            
            Private columnOPE As DataColumn
            
            Private columnSST_GST As DataColumn
            
            Private columnSST_GSTRate As DataColumn
            
            Private columnTotalAmount As DataColumn
            
            Private columnUploadFlag As DataColumn
            
            Private columnGenPVFlag As DataColumn
            
            Private columnExMJFlag As DataColumn
            
            Private columnJournalID As DataColumn
            
            Private columnCancelDate As DataColumn
            
            Private columnCancelBy As DataColumn
            
            Private columnPrintDate As DataColumn
            
            Private columnPrintBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The parameterless constructor builds the table from scratch: it names it, then
                ' defines its columns inside an initialization block.
                MyBase.New
                ' TableName is set before InitClass so the table already has its final name while
                ' its columns are being added.
                Me.TableName = "LorvoVexExpPaymentTrn"
                ' BeginInit and EndInit bracket InitClass through ISupportInitialize, so the
                ' column and constraint setup is finished as a whole when EndInit runs rather than
                ' checked piece by piece.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed shell from an untyped table, copying only its settings; no columns or
            ''' rows are copied here, and the table passed in must belong to a DataSet, since its
            ''' DataSet property is read for every comparison.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' differs from its dataset; where they agree, the typed table is left to take the
                ' value from whichever dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whatever their values, because they have
                ' no dataset-level value to fall back on.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Called by binary serialization; the base constructor restores the table from the
            ''' serialized data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' InitVars runs after the base constructor has restored the table, so anything it
                ' reads from the table already exists when it runs.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the DataColumn reference held in its field, which can
            ''' be used as an index into a row, as in row(table.qPaymentIDColumn), to reach that
            ''' column's value.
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
            Public ReadOnly Property InvoiceDateColumn() As DataColumn
                Get
                    Return Me.columnInvoiceDate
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
            Public ReadOnly Property PaymentPeriodColumn() As DataColumn
                Get
                    Return Me.columnPaymentPeriod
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
            Public ReadOnly Property qExpTypeColumn() As DataColumn
                Get
                    Return Me.columnqExpType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qPayeeCodeColumn() As DataColumn
                Get
                    Return Me.columnqPayeeCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InvoiceNoColumn() As DataColumn
                Get
                    Return Me.columnInvoiceNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PVExpTypeDescColumn() As DataColumn
                Get
                    Return Me.columnPVExpTypeDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtraDescColumn() As DataColumn
                Get
                    Return Me.columnExtraDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayeeBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnPayeeBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayeeBankAccNameColumn() As DataColumn
                Get
                    Return Me.columnPayeeBankAccName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayeeBankCPCodeColumn() As DataColumn
                Get
                    Return Me.columnPayeeBankCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayeeEmailColumn() As DataColumn
                Get
                    Return Me.columnPayeeEmail
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccrualCurrencyColumn() As DataColumn
                Get
                    Return Me.columnAccrualCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayCurrencyColumn() As DataColumn
                Get
                    Return Me.columnPayCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentModeColumn() As DataColumn
                Get
                    Return Me.columnPaymentMode
                End Get
            End Property
            
            ''' <summary>
            ''' Amount, MngRebate, OPE, SST_GST, SST_GSTRate and TotalAmount are exposed as separate
            ''' columns, so this table holds each value as loaded and computes none of them from the
            ''' others.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngRebateColumn() As DataColumn
                Get
                    Return Me.columnMngRebate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OPEColumn() As DataColumn
                Get
                    Return Me.columnOPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SST_GSTColumn() As DataColumn
                Get
                    Return Me.columnSST_GST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SST_GSTRateColumn() As DataColumn
                Get
                    Return Me.columnSST_GSTRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalAmountColumn() As DataColumn
                Get
                    Return Me.columnTotalAmount
                End Get
            End Property
            
            ''' <summary>
            ''' UploadFlag, GenPVFlag and ExMJFlag are exposed as plain columns; the table itself
            ''' sets no value in them and checks none.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadFlagColumn() As DataColumn
                Get
                    Return Me.columnUploadFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GenPVFlagColumn() As DataColumn
                Get
                    Return Me.columnGenPVFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExMJFlagColumn() As DataColumn
                Get
                    Return Me.columnExMJFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JournalIDColumn() As DataColumn
                Get
                    Return Me.columnJournalID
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
            Public ReadOnly Property CancelByColumn() As DataColumn
                Get
                    Return Me.columnCancelBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PrintDateColumn() As DataColumn
                Get
                    Return Me.columnPrintDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PrintByColumn() As DataColumn
                Get
                    Return Me.columnPrintBy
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
            ''' Browsable(false) hides this property from designer property grids, where it would
            ''' only show a changing row count.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, which includes rows marked Deleted until
                    ' AcceptChanges removes them, so it can be larger than the number of live
                    ' rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The default property lets callers write table(0) to get a typed row; the index is
            ''' zero-based and an index outside 0 to Count - 1 makes DataRowCollection throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexExpPaymentTrnRow
                Get
                    ' The cast assumes the row at that position is a LorvoVexExpPaymentTrnRow; a
                    ' row of any other type there would make it throw InvalidCastException.
                    Return CType(Me.Rows(index),LorvoVexExpPaymentTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
            ''' events; VB backs each with a hidden field named after the event plus Event, the same
            ''' kind of field the sp_GenerateCreditNote overrides test for Nothing before raising.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexExpPaymentTrnRowChanging As LorvoVexExpPaymentTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexExpPaymentTrnRowChanged As LorvoVexExpPaymentTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexExpPaymentTrnRowDeleting As LorvoVexExpPaymentTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexExpPaymentTrnRowDeleted As LorvoVexExpPaymentTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row created from this table's schema; Rows.Add throws ArgumentException if
            ''' the row already belongs to this table or to another one, and it raises the
            ''' row-changing and row-changed notifications with the Add action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexExpPaymentTrnRow(ByVal row As LorvoVexExpPaymentTrnRow)
                ' Once added the row is in the Added state, so a data adapter update would insert
                ' it until AcceptChanges is called.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
