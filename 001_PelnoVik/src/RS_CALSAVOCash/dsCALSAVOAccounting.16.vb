' Defines the row layout of a table of bank accounts keyed by account, counterparty code, payment
' entity and currency, plus a second table type with no columns that carries rows through the same
' typed API. Each constructor runs InitClass between BeginInit and EndInit. Rows are made by
' NewRow, which calls back into NewRowFromBuilder, so every row is the matching typed class.
' Base-class row notifications flow through the overrides into per-table typed events. The shared
' schema function is what XML serialization calls for the table's schema.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_CALSAVOCash
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOBankAccountCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOBankAccountCalsavoRow)
        
        ''' <summary>
        ''' Builds the table's shape: fourteen columns, a composite primary key, then non-null and
        ''' length rules. Any code that reads columns by ordinal or sets ItemArray must follow this
        ''' order of Columns.Add calls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is an element in XML output rather than an attribute. The column field
            ' is kept so typed accessors can reach it without a name lookup.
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
            ' The four Short columns act as numeric switches with no default. Because nulls are
            ' refused further down, a caller must set each one before the row is added.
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
            ' KeyInDate and KeyInBy record who entered the row and when. Both are required, so
            ' inserts must fill them explicitly.
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            ' The final True makes this unique constraint the table's primary key. For example,
            ' two rows sharing account "A1", counterparty "C1", entity "E1" and currency "USD"
            ' cannot both be added, even when their names or GL codes differ. Adding the second
            ' one throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBankAccNo, Me.columnqCPCode, Me.columnPaymentEntity, Me.columnqCurrencyCode}, true))
            ' Every column in this table refuses DBNull. Adding a row that leaves any of them
            ' unset throws NoNullAllowedException at Rows.Add time, not when the row is created.
            Me.columnqBankAccNo.AllowDBNull = false
            ' MaxLength is enforced when a value is assigned. A 21-character account number is
            ' rejected with an ArgumentException before the row ever reaches the database.
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnBankAccName.AllowDBNull = false
            Me.columnBankAccName.MaxLength = 150
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnPaymentEntity.AllowDBNull = false
            Me.columnPaymentEntity.MaxLength = 20
            Me.columnBankGL.AllowDBNull = false
            ' BankGL holds at most six characters, so GL codes passed in must already be trimmed
            ' to that width.
            Me.columnBankGL.MaxLength = 6
            Me.columnqCurrencyCode.AllowDBNull = false
            ' Three characters fit a currency code such as "EUR". Because the currency is part of
            ' the key, the same account may appear once per currency.
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnDedicatedBank.AllowDBNull = false
            Me.columnDefaultedBankLoc.AllowDBNull = false
            Me.columnDefaultedBankFor.AllowDBNull = false
            Me.columnDefaultedBankDist.AllowDBNull = false
            Me.columnBankFlag.AllowDBNull = false
            ' BankFlag is a single-character string rather than a Char. A value of "" passes the
            ' length check, while "AB" is refused.
            Me.columnBankFlag.MaxLength = 1
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOBankAccountCalsavoRow() As aaDORDAVIOBankAccountCalsavoRow
            ' NewRow routes through NewRowFromBuilder, so this cast always succeeds. The row
            ' returned is detached: it is not in Rows and no constraint is checked until it is
            ' added.
            Return CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override is what makes every row of this table the typed row class. Without it,
            ' NewRow would return a plain DataRow and the casts elsewhere would fail.
            Return New aaDORDAVIOBankAccountCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base typed-table machinery which row class to expect when it enumerates or
            ' creates rows.
            Return GetType(aaDORDAVIOBankAccountCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so DataTable's own RowChanged subscribers are notified
            ' before the typed event fires. The null check only skips building the argument object
            ' when nobody listens, since RaiseEvent itself ignores an empty handler list.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOBankAccountCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOBankAccountCalsavoRowChanged(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Handlers of the typed changing event see the row before the change is committed. An
            ' exception thrown here stops the change the same way the base event would.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOBankAccountCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOBankAccountCalsavoRowChanging(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after deletion. By this point the row's current values can no longer be read,
            ' so handlers should use original values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOBankAccountCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOBankAccountCalsavoRowDeleted(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOBankAccountCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOBankAccountCalsavoRowDeleting(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOBankAccountCalsavoRow(ByVal row As aaDORDAVIOBankAccountCalsavoRow)
            ' Rows.Remove takes the row out of the collection immediately, rather than marking it
            ' Deleted. As a result, an adapter update will not see it as a delete to send to the
            ' database.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' The first wildcard admits zero or more inline schema elements. Lax processing
            ' validates them only when a matching declaration is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one diffgram element, which is the form
            ' DataTable uses to carry row data and row states.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes let a reader confirm the dataset namespace and the concrete
            ' table type name it is deserializing into.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOBankAccountCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' A fresh dataset instance supplies the schema. No data from any live dataset is
            ' involved.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for the same target namespace is a byte
            ' comparison needed. Otherwise the schema is simply added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Each existing schema in that namespace is written into s2 and compared
                    ' against the dataset's schema already written into s1.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears s2 so each candidate schema is written from offset
                        ' zero. That keeps its length comparable with s1.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths rule a candidate out at once. For example, 4,120 bytes
                        ' against 4,096 skips the byte loop entirely.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream in step. The loop stops when s1 is
                            ' exhausted or a pair of bytes read differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1's position reaching its length is taken as a match. In that case
                            ' the already-registered schema is reused and nothing is added to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed on every path out, including the early return
                    ' of a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no registered schema matched, or the namespace was absent. The dataset
            ' schema is added so later lookups find it.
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
        Inherits TypedTableBase(Of spCreateMarginInterestJournalRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Setting TableName before InitClass fixes the name the dataset and XML output use.
            ' BeginInit and EndInit bracket the schema setup as one batch.
            MyBase.New
            Me.TableName = "spCreateMarginInterestJournal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies the settings of an existing table into a new empty one, but only those that
            ' differ from its dataset's defaults. It reads table.DataSet directly, so the source
            ' table must belong to a DataSet.
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names rather than by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whether or not they differ from the
            ' dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from serialized state. InitVars then
            ' rebinds any column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows whose state is Deleted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateMarginInterestJournalRow
            Get
                ' Casting is safe because NewRowFromBuilder produces only typed rows. An index
                ' outside 0 to Count minus 1 throws from Rows.
                Return CType(Me.Rows(index),spCreateMarginInterestJournalRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events mirror DataTable's row events but pass the typed row. They are raised
        ''' by the overrides further down.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateMarginInterestJournalRowChanging As spCreateMarginInterestJournalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateMarginInterestJournalRowChanged As spCreateMarginInterestJournalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateMarginInterestJournalRowDeleting As spCreateMarginInterestJournalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateMarginInterestJournalRowDeleted As spCreateMarginInterestJournalRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspCreateMarginInterestJournalRow(ByVal row As spCreateMarginInterestJournalRow)
            ' The row must come from this table's NewRow. A row already in a table, or from
            ' another table, is refused by Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspCreateMarginInterestJournalRow() As spCreateMarginInterestJournalRow
            ' The table has no columns, so the value array is empty. Assigning it to ItemArray
            ' changes nothing, and the row is then added and returned.
            Dim rowspCreateMarginInterestJournalRow As spCreateMarginInterestJournalRow = CType(Me.NewRow,spCreateMarginInterestJournalRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowspCreateMarginInterestJournalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspCreateMarginInterestJournalRow)
            Return rowspCreateMarginInterestJournalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new table through CreateInstance, which is why this cast
            ' holds. InitVars then rebinds the clone's column fields.
            Dim cln As spCreateMarginInterestJournalDataTable = CType(MyBase.Clone,spCreateMarginInterestJournalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class here is what lets Clone and other schema copies keep the
            ' typed table.
            Return New spCreateMarginInterestJournalDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspCreateMarginInterestJournalRow() As spCreateMarginInterestJournalRow
            ' Same detached-row rule as the other table: the row is outside Rows until
            ' AddspCreateMarginInterestJournalRow or Rows.Add is called.
            Return CType(Me.NewRow,spCreateMarginInterestJournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Ensures NewRow yields the typed row, so the casts in Item and the event overrides
            ' succeed.
            Return New spCreateMarginInterestJournalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spCreateMarginInterestJournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base event fires before the typed event. The argument object is built only when
            ' the typed event has subscribers.
            MyBase.OnRowChanged(e)
            If (Not (Me.spCreateMarginInterestJournalRowChangedEvent) Is Nothing) Then
                RaiseEvent spCreateMarginInterestJournalRowChanged(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' A handler may reject the change by throwing before it is committed.
            MyBase.OnRowChanging(e)
            If (Not (Me.spCreateMarginInterestJournalRowChangingEvent) Is Nothing) Then
                RaiseEvent spCreateMarginInterestJournalRowChanging(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires once the row is deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spCreateMarginInterestJournalRowDeletedEvent) Is Nothing) Then
                RaiseEvent spCreateMarginInterestJournalRowDeleted(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires while the row can still be examined.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spCreateMarginInterestJournalRowDeletingEvent) Is Nothing) Then
                RaiseEvent spCreateMarginInterestJournalRowDeleting(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespCreateMarginInterestJournalRow(ByVal row As spCreateMarginInterestJournalRow)
            ' As with the other table, removal detaches the row immediately instead of leaving a
            ' Deleted row for an adapter to process.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
