' Defines part of a typed DataSet: the column layout, row factory and change events of the bank
' account table, plus a complete table class for the margin interest journal, which has no
' columns. A constructor runs InitClass between BeginInit and EndInit to build the schema. The
' base DataTable then calls NewRowFromBuilder whenever it needs a row, so every row it holds is of
' the typed row class. The OnRow overrides let the base raise its own events first and then raise
' typed events carrying the same row and action. GetTypedTableSchema supplies the XML schema for
' serialization and adds the DataSet schema to the caller's schema set only when no byte-identical
' copy is already there. Option Strict Off allows implicit narrowing conversions and late binding
' throughout.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOBankAccountCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOBankAccountCalsavoRow)
        
        ''' <summary>
        ''' Builds the fourteen columns and their rules. The order of the Columns.Add calls sets
        ''' each column's ordinal, so any ItemArray assigned to a row must list its values in this
        ''' order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element, not an
            ' attribute, when the table is written as XML.
            Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            Me.columnBankAccName = New Global.System.Data.DataColumn("BankAccName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccName)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnPaymentEntity = New Global.System.Data.DataColumn("PaymentEntity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntity)
            Me.columnBankGL = New Global.System.Data.DataColumn("BankGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankGL)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            ' The four Short columns are non-null below but get no MaxLength, because MaxLength
            ' applies only to string columns.
            Me.columnDedicatedBank = New Global.System.Data.DataColumn("DedicatedBank", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDedicatedBank)
            Me.columnDefaultedBankLoc = New Global.System.Data.DataColumn("DefaultedBankLoc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultedBankLoc)
            Me.columnDefaultedBankFor = New Global.System.Data.DataColumn("DefaultedBankFor", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultedBankFor)
            Me.columnDefaultedBankDist = New Global.System.Data.DataColumn("DefaultedBankDist", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultedBankDist)
            Me.columnBankFlag = New Global.System.Data.DataColumn("BankFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankFlag)
            ' KeyInDate is typed Date, so string values must convert to a date when assigned or
            ' the assignment throws.
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            ' The final True makes this four-column unique constraint the table's primary key.
            ' Adding a row that repeats all four values throws a ConstraintException while
            ' constraints are enforced. Rows that share three values are accepted: the same
            ' account, counterparty and payment entity in USD and in EUR are two rows. Rows.Find
            ' on this table needs these four values in this order.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBankAccNo, Me.columnqCPCode, Me.columnPaymentEntity, Me.columnqCurrencyCode}, true))
            ' With AllowDBNull False, a row that still holds DBNull in any of these columns is
            ' rejected when it is added or its edit ends. MaxLength rejects longer strings when
            ' they are assigned: a four-character currency code fails the limit of 3.
            Me.columnqBankAccNo.AllowDBNull = false
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnBankAccName.AllowDBNull = false
            Me.columnBankAccName.MaxLength = 150
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnPaymentEntity.AllowDBNull = false
            Me.columnPaymentEntity.MaxLength = 20
            Me.columnBankGL.AllowDBNull = false
            Me.columnBankGL.MaxLength = 6
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnDedicatedBank.AllowDBNull = false
            Me.columnDefaultedBankLoc.AllowDBNull = false
            Me.columnDefaultedBankFor.AllowDBNull = false
            Me.columnDefaultedBankDist.AllowDBNull = false
            Me.columnBankFlag.AllowDBNull = false
            ' BankFlag holds at most one character.
            Me.columnBankFlag.MaxLength = 1
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
        End Sub
        
        ''' <summary>
        ''' The cast cannot fail because NewRow goes through NewRowFromBuilder below. The returned
        ''' row is detached and joins the table only when it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOBankAccountCalsavoRow() As aaDORDAVIOBankAccountCalsavoRow
            Return CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this for each row it creates, including rows made while loading
        ''' data. This is why every row in the table is an aaDORDAVIOBankAccountCalsavoRow and the
        ''' casts in the event overrides hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOBankAccountCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' The base uses this type when it needs the row class, for example when it builds row
        ''' arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOBankAccountCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base runs first, so untyped RowChanged handlers see the change before handlers of
        ''' the typed event. Both get the same row and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIOBankAccountCalsavoRowChanged(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed. An exception thrown by a handler here propagates
        ''' out of the edit and cancels the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIOBankAccountCalsavoRowChanging(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' When this is raised the row's state is Deleted, so a handler reading its current values
        ''' gets a DeletedRowInaccessibleException. Only the original version can be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent aaDORDAVIOBankAccountCalsavoRowDeleted(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised while the row can still be read, so handlers that need the row's values should
        ''' use this event, not the Deleted event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent aaDORDAVIOBankAccountCalsavoRowDeleting(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row from the collection outright. Unlike DataRow.Delete, no
        ''' Deleted row is left behind for a later update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOBankAccountCalsavoRow(ByVal row As aaDORDAVIOBankAccountCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Serves as the XmlSchemaProvider hook for the table. It describes the table as an
        ''' optional, unbounded inline XSD followed by a required diffgram, tags it with the DataSet
        ''' namespace and table type name, and makes sure xs contains the DataSet schema exactly
        ''' once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Elements from the XML Schema namespace may appear zero or more times.
            ' Decimal.MaxValue is how XmlSchemaAny expresses unbounded, and Lax validates an
            ' element only when a schema for it is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' MinOccurs 1 makes the diffgram element required, so the serialized table always
            ' carries its data in diffgram form.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue pins the attribute to the DataSet's namespace, so XML with any other
            ' value fails validation.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOBankAccountCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs has no schema with this target namespace, the comparison is skipped and the
            ' schema is added at once.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1. Each candidate already in xs
                    ' is serialized into s2 and compared byte for byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so that one buffer can be reused for each
                        ' candidate schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch already proves two schemas differ, so the byte loop
                        ' runs only for candidates of equal length.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop moves both streams forward together while their bytes
                            ' match. Because the lengths are equal, both reach the end at the same
                            ' time. With two 500-byte streams whose 37th byte differs, the loop
                            ' stops with Position at 37, not 500.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The type is
                            ' returned without adding dsSchema again, which keeps a duplicate
                            ' schema out of xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early return and on the
                    ' fall-through path alike.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in xs is byte-identical.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spCreateMarginInterestJournalDataTable
        Inherits Global.System.Data.TypedTableBase(Of spCreateMarginInterestJournalRow)
        
        ''' <summary>
        ''' TableName is set before InitClass runs. InitClass is empty, so a table built here has no
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spCreateMarginInterestJournal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table, and table.DataSet must not be Nothing or the
        ''' comparisons throw. CaseSensitive, Locale and Namespace are copied only where the source
        ''' table differs from its DataSet, so settings that match the DataSet are not copied.
        ''' Locales are compared by their names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        ''' Used for binary deserialization: the base restores the table's state from info, then
        ''' InitVars rebinds typed fields, of which this table has none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Browsable(False) keeps the property out of designer property grids. The value is
        ''' Rows.Count.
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
        ''' Rows are indexed by their position in the table. An index outside 0 to Count-1 throws
        ''' from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateMarginInterestJournalRow
            Get
                Return CType(Me.Rows(index),spCreateMarginInterestJournalRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events below are raised by the OnRow overrides further down in this
        ''' class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateMarginInterestJournalRowChanging As spCreateMarginInterestJournalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateMarginInterestJournalRowChanged As spCreateMarginInterestJournalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateMarginInterestJournalRowDeleting As spCreateMarginInterestJournalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateMarginInterestJournalRowDeleted As spCreateMarginInterestJournalRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow and must not already belong to a table.
        ''' Otherwise Rows.Add throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspCreateMarginInterestJournalRow(ByVal row As spCreateMarginInterestJournalRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The zero-length ItemArray matches the table's zero columns, so the row is added with no
        ''' values to set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspCreateMarginInterestJournalRow() As spCreateMarginInterestJournalRow
            Dim rowspCreateMarginInterestJournalRow As spCreateMarginInterestJournalRow = CType(Me.NewRow,spCreateMarginInterestJournalRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowspCreateMarginInterestJournalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspCreateMarginInterestJournalRow)
            Return rowspCreateMarginInterestJournalRow
        End Function
        
        ''' <summary>
        ''' Clone copies the schema but not the rows. CreateInstance supplies the typed instance,
        ''' and InitVars is then called on the copy to rebind its fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spCreateMarginInterestJournalDataTable = CType(MyBase.Clone,spCreateMarginInterestJournalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone calls this so that the copy is a spCreateMarginInterestJournalDataTable.
        ''' Without it, the cast in Clone would fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spCreateMarginInterestJournalDataTable()
        End Function
        
        ''' <summary>
        ''' Empty because this table declares no column fields to rebind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Empty, so no columns, keys or constraints are defined for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row. The cast holds because of NewRowFromBuilder below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspCreateMarginInterestJournalRow() As spCreateMarginInterestJournalRow
            Return CType(Me.NewRow,spCreateMarginInterestJournalRow)
        End Function
        
        ''' <summary>
        ''' Called by the base for every row it creates for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spCreateMarginInterestJournalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spCreateMarginInterestJournalRow)
        End Function
        
        ''' <summary>
        ''' Runs the base RowChanged first, then the typed event with the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent spCreateMarginInterestJournalRowChanged(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' A handler that throws here cancels the pending change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent spCreateMarginInterestJournalRowChanging(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row is already Deleted here, so only its original values are readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent spCreateMarginInterestJournalRowDeleted(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent spCreateMarginInterestJournalRowDeleting(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row outright, so no Deleted row remains for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespCreateMarginInterestJournalRow(ByVal row As spCreateMarginInterestJournalRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
