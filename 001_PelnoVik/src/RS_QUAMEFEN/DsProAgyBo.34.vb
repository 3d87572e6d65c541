' Defines strongly typed DataTable members inside the DsProAgyBo DataSet: the row factory, typed
' change events and XML schema provider of the pvGetLodTranUploadPaidStatus table, and the
' pvGetAgentPaymentTrnData table with nineteen cached column references. Rows are created through
' NewRow, which routes to NewRowFromBuilder so that rows are the typed row class, and the typed
' add, find and indexer members cast back to that class. The cached DataColumn fields are filled
' by InitVars from column names, so code that restores or copies columns (the serialization
' constructor, Clone) calls InitVars afterwards. GetTypedTableSchema builds the schema type that
' serializers use and adds the DataSet schema to the supplied set unless a byte-identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvGetLodTranUploadPaidStatusDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvGetLodTranUploadPaidStatusRow)
            
            ''' <summary>
            ''' Returns a detached row that is not yet in the table; NewRow goes through
            ''' NewRowFromBuilder below, so the cast succeeds. The row must be filled and added to
            ''' Rows, otherwise it never becomes part of the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvGetLodTranUploadPaidStatusRow() As pvGetLodTranUploadPaidStatusRow
                Return CType(Me.NewRow,pvGetLodTranUploadPaidStatusRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it creates a row, so returning the typed row here
            ''' is what makes the casts in the event overrides and
            ''' NewpvGetLodTranUploadPaidStatusRow succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pvGetLodTranUploadPaidStatusRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so arrays of rows that it builds, for
            ''' example from Select, use the typed element type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pvGetLodTranUploadPaidStatusRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so the untyped RowChanged event fires before the typed
            ''' one. The typed event is raised only when a handler is attached, which skips building
            ''' the event-args object otherwise. The cast needs e.Row to be the typed row, which
            ''' NewRowFromBuilder guarantees.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pvGetLodTranUploadPaidStatusRowChangedEvent) Is Nothing) Then
                    RaiseEvent pvGetLodTranUploadPaidStatusRowChanged(Me, New pvGetLodTranUploadPaidStatusRowChangeEvent(CType(e.Row,pvGetLodTranUploadPaidStatusRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the notification that comes before a change; an exception thrown by
            ''' a handler of either the untyped or the typed event propagates out of the operation
            ''' that is changing the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pvGetLodTranUploadPaidStatusRowChangingEvent) Is Nothing) Then
                    RaiseEvent pvGetLodTranUploadPaidStatusRowChanging(Me, New pvGetLodTranUploadPaidStatusRowChangeEvent(CType(e.Row,pvGetLodTranUploadPaidStatusRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the base RowDeleted notification; e.Action reports the kind of change.
            ''' The current values of a deleted row can no longer be read, so handlers that need
            ''' them must use the row's original version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvGetLodTranUploadPaidStatusRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvGetLodTranUploadPaidStatusRowDeleted(Me, New pvGetLodTranUploadPaidStatusRowChangeEvent(CType(e.Row,pvGetLodTranUploadPaidStatusRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the deletion takes effect and after the untyped RowDeleting event, so
            ''' the row's values can still be read here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvGetLodTranUploadPaidStatusRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvGetLodTranUploadPaidStatusRowDeleting(Me, New pvGetLodTranUploadPaidStatusRowChangeEvent(CType(e.Row,pvGetLodTranUploadPaidStatusRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted as
            ''' DataRow.Delete does, so no deletion is left for a later database update to send. It
            ''' throws if the row is not in this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvGetLodTranUploadPaidStatusRow(ByVal row As pvGetLodTranUploadPaidStatusRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Shared method that the XmlSerializer calls through XmlSchemaProviderAttribute to get
            ''' this table's schema type: any XML Schema content followed by a diffgram element,
            ''' tagged with the DataSet namespace and this table's type name. As a side effect it
            ''' makes sure xs holds the DataSet's full schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace and the serializable schema;
                ' nothing else uses it.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                ' First particle: zero or more elements from the XML Schema namespace, since
                ' MinOccurs is 0 and Decimal.MaxValue acts as unbounded. Lax processing validates
                ' them only when a matching declaration is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second particle: exactly one element from the DataSet diffgram namespace, since
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attributes let a reader of the schema map this type back to the
                ' DataSet namespace and to this table class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvGetLodTranUploadPaidStatusDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Prevents adding the same schema twice. If xs already has schemas for this target
                ' namespace, each one is serialized and compared byte for byte with this DataSet's
                ' schema, and an exact match returns early without changing xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once and reused. s2 is truncated with SetLength(0) before
                        ' each candidate is written, so leftover bytes from a longer earlier
                        ' schema cannot affect the comparison.
                        dsSchema.Write(s1)
                        ' xs.Schemas returns every schema in the set with this target namespace;
                        ' the loop ends at the first exact match or after the last candidate.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte scan runs
                            ' only for equal sizes. Example: two 500-byte streams that differ at
                            ' index 37 stop the loop with s1.Position at 38, not 500, so there is
                            ' no match. Identical content ends at Position 500 and returns. Two
                            ' empty streams match immediately.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' AndAlso checks for the end first, so no byte is read past the
                                ' end. Each test reads one byte from both streams, which keeps
                                ' their positions in step.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' This also runs when the Return inside the loop exits early, so both
                        ' memory streams are closed whichever way the Try block ends.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or none matched byte for byte. A
                ' schema that differs only in formatting counts as different and is still added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvGetAgentPaymentTrnDataDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvGetAgentPaymentTrnDataRow)
            
            ''' <summary>
            ''' Cached references to the table's columns, set by name in InitVars. The typed column
            ''' properties return them directly and are Nothing until InitVars has run against
            ''' columns with these names.
            ''' </summary>
            Private columnqTranID As Global.System.Data.DataColumn
            
            Private columnqProcessDate As Global.System.Data.DataColumn
            
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            Private columnCloseDate As Global.System.Data.DataColumn
            
            Private columnAmount As Global.System.Data.DataColumn
            
            Private columnTax As Global.System.Data.DataColumn
            
            Private columnTaxRate As Global.System.Data.DataColumn
            
            Private columnNetAmount As Global.System.Data.DataColumn
            
            Private columnPaymentDate As Global.System.Data.DataColumn
            
            Private columnReversalDate As Global.System.Data.DataColumn
            
            Private columnPaymentRef As Global.System.Data.DataColumn
            
            Private columnVoucherNo As Global.System.Data.DataColumn
            
            Private columnCurrency As Global.System.Data.DataColumn
            
            Private columnCoBankAccount As Global.System.Data.DataColumn
            
            Private columnqBankAccount As Global.System.Data.DataColumn
            
            Private columnReversalFlag As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnAgentName As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Names the table and calls InitClass between BeginInit and EndInit, so the table
            ''' counts as fully initialized only after EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pvGetAgentPaymentTrnData"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table. CaseSensitive, Locale and Namespace are
            ''' written only when the source differs from its DataSet, so inherited values keep
            ''' following the DataSet. The source table must belong to a DataSet because
            ''' table.DataSet is read without a check. Columns and rows are not copied and InitVars
            ''' is not called, so the column fields stay Nothing here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString, so two CultureInfo
                ' objects for the same culture count as equal.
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
            ''' Deserialization constructor: the base restores the schema and data from info, and
            ''' then InitVars rebinds the cached column fields to the restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessor properties return the cached fields without a lookup. Use them
            ''' for indexing rows or building expressions, and expect Nothing if InitVars did not
            ''' find the column name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTranIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTranID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProcessDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProcessDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReversalDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentRefColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentRef
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VoucherNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnVoucherNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CoBankAccountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCoBankAccount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAgentName
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count; Browsable(false) hides it from designers and property grids.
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
            ''' Indexes Rows by position, so it throws for an index outside 0 to Count - 1. The cast
            ''' relies on the table producing typed rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvGetAgentPaymentTrnDataRow
                Get
                    Return CType(Me.Rows(index),pvGetAgentPaymentTrnDataRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row event declarations, one for each stage of a change or a deletion of a row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvGetAgentPaymentTrnDataRowChanging As pvGetAgentPaymentTrnDataRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvGetAgentPaymentTrnDataRowChanged As pvGetAgentPaymentTrnDataRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvGetAgentPaymentTrnDataRowDeleting As pvGetAgentPaymentTrnDataRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvGetAgentPaymentTrnDataRowDeleted As pvGetAgentPaymentTrnDataRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by this table's NewRow. Rows.Add throws if the row already belongs
            ''' to a table, and constraint checks such as a duplicate primary key take place at this
            ''' point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvGetAgentPaymentTrnDataRow(ByVal row As pvGetAgentPaymentTrnDataRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. Values go through ItemArray by position, so the
            ''' array order must match the column ordinals: index 0 fills qTranID, index 4 fills
            ''' Amount and index 18 fills AgentName. Reordering the columns would shift values into
            ''' the wrong columns or fail on type conversion. The date and numeric parameters are
            ''' value types, so this overload cannot store DBNull in them, while a Nothing string
            ''' makes ItemArray use that column's default value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvGetAgentPaymentTrnDataRow(ByVal qTranID As String, ByVal qProcessDate As Date, ByVal qAgentCode As String, ByVal CloseDate As Date, ByVal Amount As Decimal, ByVal Tax As Decimal, ByVal TaxRate As Double, ByVal NetAmount As Decimal, ByVal PaymentDate As Date, ByVal ReversalDate As Date, ByVal PaymentRef As String, ByVal VoucherNo As String, ByVal Currency As String, ByVal CoBankAccount As String, ByVal qBankAccount As String, ByVal ReversalFlag As Short, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal AgentName As String) As pvGetAgentPaymentTrnDataRow
                Dim rowpvGetAgentPaymentTrnDataRow As pvGetAgentPaymentTrnDataRow = CType(Me.NewRow,pvGetAgentPaymentTrnDataRow)
                Dim columnValuesArray() As Object = New Object() {qTranID, qProcessDate, qAgentCode, CloseDate, Amount, Tax, TaxRate, NetAmount, PaymentDate, ReversalDate, PaymentRef, VoucherNo, Currency, CoBankAccount, qBankAccount, ReversalFlag, KeyInBy, KeyInDate, AgentName}
                rowpvGetAgentPaymentTrnDataRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpvGetAgentPaymentTrnDataRow)
                Return rowpvGetAgentPaymentTrnDataRow
            End Function
            
            ''' <summary>
            ''' Rows.Find looks up by primary key, so this works only when the key is the single
            ''' column that matches qTranID. It returns Nothing when no row has that key and throws
            ''' if the table has no primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTranID(ByVal qTranID As String) As pvGetAgentPaymentTrnDataRow
                Return CType(Me.Rows.Find(New Object() {qTranID}),pvGetAgentPaymentTrnDataRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into an instance from CreateInstance. InitVars then
            ''' points the cached column fields at the clone's own columns instead of leaving them
            ''' unset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pvGetAgentPaymentTrnDataDataTable = CType(MyBase.Clone,pvGetAgentPaymentTrnDataDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone create this typed class instead of a plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pvGetAgentPaymentTrnDataDataTable()
            End Function
            
            ''' <summary>
            ''' Resolves each cached column field by name. A name that does not exist gives Nothing
            ''' rather than an exception, so a renamed column shows up later as a column property
            ''' that returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqTranID = MyBase.Columns("qTranID")
                Me.columnqProcessDate = MyBase.Columns("qProcessDate")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnCloseDate = MyBase.Columns("CloseDate")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnTax = MyBase.Columns("Tax")
                Me.columnTaxRate = MyBase.Columns("TaxRate")
                Me.columnNetAmount = MyBase.Columns("NetAmount")
                Me.columnPaymentDate = MyBase.Columns("PaymentDate")
                Me.columnReversalDate = MyBase.Columns("ReversalDate")
                Me.columnPaymentRef = MyBase.Columns("PaymentRef")
                Me.columnVoucherNo = MyBase.Columns("VoucherNo")
                Me.columnCurrency = MyBase.Columns("Currency")
                Me.columnCoBankAccount = MyBase.Columns("CoBankAccount")
                Me.columnqBankAccount = MyBase.Columns("qBankAccount")
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnAgentName = MyBase.Columns("AgentName")
            End Sub
        End Class
        
    End Class
    
End Namespace
