' Defines two strongly typed tables nested in the DsProGenBo DataSet: one with nineteen string and
' decimal columns keyed on OP_PK_ID, and one with six columns. Each table builds its columns once
' in InitClass and keeps them in private fields so typed accessors need no string lookups. NewRow
' yields typed rows through NewRowFromBuilder, and the On* overrides cast each changed row and
' re-raise it through the typed events. GetTypedTableSchema describes the table for XML
' serialization and adds the DataSet schema to the caller's XmlSchemaSet only if an identical
' schema is not already there. When the columns come from somewhere else, as in deserialization or
' Clone, InitVars must rebind the fields by name.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_RadarDerivative
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class SELDALIX_GetCNDNJournalEntries_BankInterestDataTable
        Inherits TypedTableBase(Of SELDALIX_GetCNDNJournalEntries_BankInterestRow)
        
        ''' <summary>
        ''' Private fields hold the DataColumn objects created in InitClass, so reads and writes go
        ''' straight to the column and skip a name lookup.
        ''' </summary>
        Private columnOP_PK_ID As DataColumn
        
        Private columnUW_order_no As DataColumn
        
        Private columnclient_code As DataColumn
        
        Private columnBFECode As DataColumn
        
        Private columnbranch As DataColumn
        
        Private columnfund_id As DataColumn
        
        Private columnfund_currency As DataColumn
        
        Private columnnav As DataColumn
        
        Private columnnet_amount As DataColumn
        
        Private columnm_net_amount As DataColumn
        
        Private columnunit As DataColumn
        
        Private columncurrency As DataColumn
        
        Private columncurrency_rate As DataColumn
        
        Private columnm_currency_rate As DataColumn
        
        Private columnremark As DataColumn
        
        Private columntype As DataColumn
        
        Private columnworkflow_code As DataColumn
        
        Private columnref_no As DataColumn
        
        Private columnip_address As DataColumn
        
        ''' <summary>
        ''' These typed events are raised by the On* overrides below, after the base DataTable
        ''' events, and carry the row already cast to the typed row class.
        ''' </summary>
        Public Event SELDALIX_GetCNDNJournalEntries_BankInterestRowChanging As SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEventHandler
        
        Public Event SELDALIX_GetCNDNJournalEntries_BankInterestRowChanged As SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEventHandler
        
        Public Event SELDALIX_GetCNDNJournalEntries_BankInterestRowDeleting As SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEventHandler
        
        Public Event SELDALIX_GetCNDNJournalEntries_BankInterestRowDeleted As SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Every column is mapped as an XML element, so it is written as a child element rather
            ' than an attribute. The order of the Columns.Add calls fixes each column's position
            ' in ItemArray.
            Me.columnOP_PK_ID = New DataColumn("OP_PK_ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_PK_ID)
            Me.columnUW_order_no = New DataColumn("UW_order_no", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUW_order_no)
            Me.columnclient_code = New DataColumn("client_code", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_code)
            Me.columnBFECode = New DataColumn("BFECode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFECode)
            Me.columnbranch = New DataColumn("branch", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranch)
            Me.columnfund_id = New DataColumn("fund_id", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfund_id)
            Me.columnfund_currency = New DataColumn("fund_currency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfund_currency)
            ' Decimal columns get no MaxLength because that limit only applies to string columns.
            Me.columnnav = New DataColumn("nav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnav)
            Me.columnnet_amount = New DataColumn("net_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnet_amount)
            Me.columnm_net_amount = New DataColumn("m_net_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_net_amount)
            Me.columnunit = New DataColumn("unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit)
            Me.columncurrency = New DataColumn("currency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency)
            Me.columncurrency_rate = New DataColumn("currency_rate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency_rate)
            Me.columnm_currency_rate = New DataColumn("m_currency_rate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_currency_rate)
            Me.columnremark = New DataColumn("remark", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremark)
            Me.columntype = New DataColumn("type", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.columnworkflow_code = New DataColumn("workflow_code", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnworkflow_code)
            Me.columnref_no = New DataColumn("ref_no", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnref_no)
            Me.columnip_address = New DataColumn("ip_address", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnip_address)
            ' The last argument makes this constraint the table's primary key on OP_PK_ID. Adding
            ' a row that repeats an existing OP_PK_ID raises a ConstraintException, and Rows.Find
            ' searches by this column.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnOP_PK_ID}, true))
            Me.columnOP_PK_ID.AllowDBNull = false
            Me.columnOP_PK_ID.Unique = true
            ' MaxLength is checked when a string is assigned. A 19-character OP_PK_ID is accepted
            ' and a 20-character one is rejected with an exception.
            Me.columnOP_PK_ID.MaxLength = 19
            Me.columnUW_order_no.MaxLength = 50
            ' client_code, currency, remark and ref_no must hold a value. A row with DBNull in any
            ' of them fails when it is added to the table.
            Me.columnclient_code.AllowDBNull = false
            Me.columnclient_code.MaxLength = 15
            ' A ReadOnly column can take a value while the row is still detached. Changing it
            ' after the row has joined the table throws a ReadOnlyException.
            Me.columnBFECode.ReadOnly = true
            Me.columnBFECode.MaxLength = 50
            Me.columnbranch.ReadOnly = true
            Me.columnbranch.MaxLength = 50
            Me.columnfund_id.ReadOnly = true
            Me.columnfund_id.MaxLength = 50
            Me.columnfund_currency.ReadOnly = true
            Me.columnfund_currency.MaxLength = 50
            Me.columnnav.ReadOnly = true
            Me.columnnet_amount.ReadOnly = true
            Me.columnunit.ReadOnly = true
            Me.columncurrency.AllowDBNull = false
            ' currency is capped at three characters, so longer codes are refused on assignment.
            Me.columncurrency.MaxLength = 3
            Me.columnremark.AllowDBNull = false
            ' 2147483647 is the largest Integer, so remark has no practical length cap, though it
            ' still may not be null.
            Me.columnremark.MaxLength = 2147483647
            Me.columntype.ReadOnly = true
            ' type accepts at most two characters, and like the other ReadOnly columns it can only
            ' be set before the row is attached.
            Me.columntype.MaxLength = 2
            Me.columnworkflow_code.ReadOnly = true
            Me.columnworkflow_code.MaxLength = 10
            Me.columnref_no.AllowDBNull = false
            Me.columnref_no.MaxLength = 20
            Me.columnip_address.ReadOnly = true
            Me.columnip_address.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSELDALIX_GetCNDNJournalEntries_BankInterestRow() As SELDALIX_GetCNDNJournalEntries_BankInterestRow
            ' The returned row is detached and holds column defaults. It does not appear in the
            ' table until it is passed to Rows.Add.
            Return CType(Me.NewRow,SELDALIX_GetCNDNJournalEntries_BankInterestRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Returning the typed row here makes NewRow produce typed rows. The casts in
            ' NewSELDALIX_GetCNDNJournalEntries_BankInterestRow and in the event handlers depend on
            ' it.
            Return New SELDALIX_GetCNDNJournalEntries_BankInterestRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' The base table uses this type when it creates row arrays, so arrays it builds for
            ' this table hold the typed row class.
            Return GetType(SELDALIX_GetCNDNJournalEntries_BankInterestRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call goes first, so plain RowChanged handlers run before the typed event.
            MyBase.OnRowChanged(e)
            ' The check reads the event's hidden backing delegate and skips building the event
            ' argument when nobody is subscribed.
            If (Not (Me.SELDALIX_GetCNDNJournalEntries_BankInterestRowChangedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetCNDNJournalEntries_BankInterestRowChanged(Me, New SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEvent(CType(e.Row,SELDALIX_GetCNDNJournalEntries_BankInterestRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, but this runs before the change is applied to the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.SELDALIX_GetCNDNJournalEntries_BankInterestRowChangingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetCNDNJournalEntries_BankInterestRowChanging(Me, New SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEvent(CType(e.Row,SELDALIX_GetCNDNJournalEntries_BankInterestRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after a row is marked deleted. At this point the row's current values can no
            ' longer be read, only its original ones.
            MyBase.OnRowDeleted(e)
            If (Not (Me.SELDALIX_GetCNDNJournalEntries_BankInterestRowDeletedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetCNDNJournalEntries_BankInterestRowDeleted(Me, New SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEvent(CType(e.Row,SELDALIX_GetCNDNJournalEntries_BankInterestRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before deletion while the row's values are still readable, and the typed
            ' handler receives the same action as the base event.
            MyBase.OnRowDeleting(e)
            If (Not (Me.SELDALIX_GetCNDNJournalEntries_BankInterestRowDeletingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetCNDNJournalEntries_BankInterestRowDeleting(Me, New SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEvent(CType(e.Row,SELDALIX_GetCNDNJournalEntries_BankInterestRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveSELDALIX_GetCNDNJournalEntries_BankInterestRow(ByVal row As SELDALIX_GetCNDNJournalEntries_BankInterestRow)
            ' Rows.Remove drops the row from the collection outright instead of marking it
            ' Deleted. A later data adapter update therefore has no pending delete for it.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A fresh DsProGenBo is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            ' The first sequence item allows zero or more elements from the XML Schema namespace
            ' with lax validation, which leaves room for an inline schema.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs makes this particle unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            ' The second item requires at least one element from the DataSet diffgram namespace,
            ' which is where the row data travels.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Two fixed-value attributes record the DataSet namespace and the typed table class
            ' name, so a reader can match the XML back to this table type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_GetCNDNJournalEntries_BankInterestDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds schemas for the DataSet's target namespace, the code looks
            ' for one that is byte-identical before adding another copy.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1 and then compared against each
                    ' candidate that is written into s2.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream be reused for every candidate without
                        ' leftover bytes from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first is a cheap filter. A 500-byte schema is never
                        ' byte-compared with a 480-byte candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each ReadByte call advances its stream, so the loop stops one past
                            ' the first mismatch. With two 500-byte streams that differ at byte
                            ' 120, it ends at Position 121, which is not 500, so that candidate is
                            ' rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position reaches Length only if every byte matched. In that case the
                            ' schema is already present and the type is returned without adding
                            ' anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This line is reached when the namespace is absent or no candidate matched byte for
            ' byte, and the DataSet schema is then added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FENNODEX_AIMS_CAVCDataTable
        Inherits TypedTableBase(Of FENNODEX_AIMS_CAVCRow)
        
        ''' <summary>
        ''' Column fields are assigned by InitClass when the table is built from scratch, or by
        ''' InitVars when the columns already exist.
        ''' </summary>
        Private columnID As DataColumn
        
        Private columnISIN As DataColumn
        
        Private columnAvgCost As DataColumn
        
        Private columnAccount As DataColumn
        
        Private columnExchange As DataColumn
        
        Private columnFixedValue As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass, so the columns and their settings are
            ' applied as one initialization block.
            MyBase.New
            Me.TableName = "FENNODEX_AIMS_CAVC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            ' Only table-level settings are taken from the given table. It must belong to a
            ' DataSet, because table.DataSet is dereferenced below.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the table overrides its
            ' DataSet. Settings that are simply inherited from the DataSet stay unset here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two distinct CultureInfo objects for
            ' the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison against
            ' the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars must
            ' follow it so the fields point at those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These column properties let callers use a typed DataColumn, for example in expressions
        ''' or with row.IsNull, instead of a column name string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDColumn() As DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ISINColumn() As DataColumn
            Get
                Return Me.columnISIN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AvgCostColumn() As DataColumn
            Get
                Return Me.columnAvgCost
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AccountColumn() As DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExchangeColumn() As DataColumn
            Get
                Return Me.columnExchange
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FixedValueColumn() As DataColumn
            Get
                Return Me.columnFixedValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count is hidden from designer property grids and reports the number of rows in
                ' the table, including rows marked Deleted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FENNODEX_AIMS_CAVCRow
            Get
                ' The index is passed straight to Rows, so an out-of-range value throws there. The
                ' cast works because every row in this table is built as the typed row.
                Return CType(Me.Rows(index),FENNODEX_AIMS_CAVCRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised only from the On* overrides, in the same way as in the
        ''' other table.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FENNODEX_AIMS_CAVCRowChanging As FENNODEX_AIMS_CAVCRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FENNODEX_AIMS_CAVCRowChanged As FENNODEX_AIMS_CAVCRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FENNODEX_AIMS_CAVCRowDeleting As FENNODEX_AIMS_CAVCRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FENNODEX_AIMS_CAVCRowDeleted As FENNODEX_AIMS_CAVCRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFENNODEX_AIMS_CAVCRow(ByVal row As FENNODEX_AIMS_CAVCRow)
            ' Adds a row that already exists, usually one from NewFENNODEX_AIMS_CAVCRow.
            ' Constraints such as the non-null ISIN and Account are checked at this point.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFENNODEX_AIMS_CAVCRow(ByVal ID As String, ByVal ISIN As String, ByVal AvgCost As Decimal, ByVal Account As String, ByVal Exchange As String, ByVal FixedValue As String) As FENNODEX_AIMS_CAVCRow
            Dim rowFENNODEX_AIMS_CAVCRow As FENNODEX_AIMS_CAVCRow = CType(Me.NewRow,FENNODEX_AIMS_CAVCRow)
            ' The array order must match the column order set in InitClass: ID, ISIN, AvgCost,
            ' Account, Exchange, FixedValue. Moving a column in InitClass would put values into
            ' the wrong columns here.
            Dim columnValuesArray() As Object = New Object() {ID, ISIN, AvgCost, Account, Exchange, FixedValue}
            ' ItemArray is assigned while the row is still detached, which is why the ReadOnly
            ' columns ID, AvgCost, Exchange and FixedValue can receive values at all.
            rowFENNODEX_AIMS_CAVCRow.ItemArray = columnValuesArray
            ' If ISIN or Account is DBNull, or a string is longer than its MaxLength, the add
            ' fails and the row stays out of the table.
            Me.Rows.Add(rowFENNODEX_AIMS_CAVCRow)
            Return rowFENNODEX_AIMS_CAVCRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds its copy through CreateInstance, so the cast holds. InitVars
            ' then rebinds the fields to the clone's own columns so they do not point at this
            ' table's columns.
            Dim cln As FENNODEX_AIMS_CAVCDataTable = CType(MyBase.Clone,FENNODEX_AIMS_CAVCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning the typed class here makes the base Clone and copy operations produce
            ' FENNODEX_AIMS_CAVCDataTable instances.
            Return New FENNODEX_AIMS_CAVCDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name. A missing name yields Nothing for that field rather
            ' than an error here, and the failure shows up later when the field is used.
            Me.columnID = MyBase.Columns("ID")
            Me.columnISIN = MyBase.Columns("ISIN")
            Me.columnAvgCost = MyBase.Columns("AvgCost")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnExchange = MyBase.Columns("Exchange")
            Me.columnFixedValue = MyBase.Columns("FixedValue")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' The columns are created and added in the order that ItemArray, and therefore the
            ' AddFENNODEX_AIMS_CAVCRow overload, depends on.
            Me.columnID = New DataColumn("ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnISIN = New DataColumn("ISIN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISIN)
            Me.columnAvgCost = New DataColumn("AvgCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgCost)
            Me.columnAccount = New DataColumn("Account", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnExchange = New DataColumn("Exchange", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchange)
            Me.columnFixedValue = New DataColumn("FixedValue", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixedValue)
            ' ID is ReadOnly and limited to one character, so it can be set only on a detached row
            ' and only to a single-character string.
            Me.columnID.ReadOnly = true
            Me.columnID.MaxLength = 1
            ' ISIN and Account are the only columns here that disallow DBNull. Every other column
            ' accepts a missing value.
            Me.columnISIN.AllowDBNull = false
            Me.columnISIN.MaxLength = 50
            Me.columnAvgCost.ReadOnly = true
            Me.columnAccount.AllowDBNull = false
            Me.columnAccount.MaxLength = 15
            Me.columnExchange.ReadOnly = true
            Me.columnExchange.MaxLength = 100
            ' FixedValue, like ID, holds at most one character and is ReadOnly once the row is
            ' attached.
            Me.columnFixedValue.ReadOnly = true
            Me.columnFixedValue.MaxLength = 1
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFENNODEX_AIMS_CAVCRow() As FENNODEX_AIMS_CAVCRow
            ' The row comes back detached with default values. Callers fill it in and then pass it
            ' to AddFENNODEX_AIMS_CAVCRow.
            Return CType(Me.NewRow,FENNODEX_AIMS_CAVCRow)
        End Function
        
    End Class
    
End Class
End Namespace
