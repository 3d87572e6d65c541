' Defines part of a typed DataSet: the column layout, key and value rules of one bank-account
' table with its row factory, event forwarding and XML schema provider, plus a second table class
' that defines no columns. The base DataTable drives everything here through overridden hooks:
' NewRow reaches NewRowFromBuilder to build typed rows, and each row-change hook first runs the
' base event and then raises a typed event only when a handler is attached. The schema method
' builds a wrapper complex type and adds the DataSet's schema to the caller's set unless a
' byte-identical copy is already there. Public constructors run InitClass between BeginInit and
' EndInit, while deserialization and Clone call InitVars, because the base already holds the
' columns.
Namespace RS_CALSAVOBond
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOBankAccountCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOBankAccountCalsavoRow)
        
        ''' <summary>
        ''' Builds the table's structure in a fixed order: each column is created and registered,
        ''' then the uniqueness constraint that refers to those columns, then the null and length
        ''' rules on each column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Registration order sets each column's position, so ItemArray values must follow this
            ' order: account number first and fund code last, fourteen in all; Element mapping
            ' writes each value as a child element in XML.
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
            ' DedicatedBank and the three DefaultedBank columns hold 16-bit integers, so values
            ' outside -32768 to 32767 cannot be stored in them.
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
            ' KeyInDate stores a full Date value.
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            ' The True flag makes these four columns the primary key, so adding a row whose
            ' account number, CP code, payment entity and currency code all equal an existing
            ' row's throws ConstraintException; for example two rows that differ only in qFundCode
            ' or BankGL still clash, because those columns are outside the key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBankAccNo, Me.columnqCPCode, Me.columnPaymentEntity, Me.columnqCurrencyCode}, true))
            ' Every column rejects DBNull and none has a default value. A row from
            ' NewaaDORDAVIOBankAccountCalsavoRow must have all fourteen columns set before it is added, or
            ' NoNullAllowedException is thrown. This includes KeyInDate and KeyInBy.
            Me.columnqBankAccNo.AllowDBNull = false
            ' MaxLength is checked when a value is set, so a 21-character account number is
            ' refused with an ArgumentException instead of being truncated.
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnBankAccName.AllowDBNull = false
            Me.columnBankAccName.MaxLength = 150
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnPaymentEntity.AllowDBNull = false
            Me.columnPaymentEntity.MaxLength = 20
            Me.columnBankGL.AllowDBNull = false
            ' BankGL accepts at most six characters, and the currency code below at most three.
            Me.columnBankGL.MaxLength = 6
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            ' The Short and Date columns get no MaxLength, because that limit applies only to
            ' string columns.
            Me.columnDedicatedBank.AllowDBNull = false
            Me.columnDefaultedBankLoc.AllowDBNull = false
            Me.columnDefaultedBankFor.AllowDBNull = false
            Me.columnDefaultedBankDist.AllowDBNull = false
            Me.columnBankFlag.AllowDBNull = false
            ' BankFlag holds a single character.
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
            ' The base NewRow builds the row through NewRowFromBuilder, so the cast cannot fail;
            ' the row is detached and only joins the table once it is passed to Rows.Add or the
            ' table's own add method.
            Return CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base table calls this for every row it creates, including rows made while
            ' loading or merging data, so all rows in this table are of the typed row class.
            Return New aaDORDAVIOBankAccountCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class to use when it needs the row type, for example
            ' when it creates arrays of rows.
            Return GetType(aaDORDAVIOBankAccountCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the untyped RowChanged event see the change
            ' before the typed handlers; the null check skips building the event arguments when no
            ' typed handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOBankAccountCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOBankAccountCalsavoRowChanged(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is applied; an exception thrown by either the untyped or the
            ' typed handler propagates to the code that added or edited the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOBankAccountCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOBankAccountCalsavoRowChanging(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By now the row is in the Deleted state, so handlers that read its current values get
            ' DeletedRowInaccessibleException and must ask for the Original version instead.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOBankAccountCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOBankAccountCalsavoRowDeleted(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires while the row still holds its current values, so handlers can still read them
            ' here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOBankAccountCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOBankAccountCalsavoRowDeleting(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOBankAccountCalsavoRow(ByVal row As aaDORDAVIOBankAccountCalsavoRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ' a later data-adapter update does not see it and sends no delete for it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type that XML serialization uses for this table: a sequence of
            ' any element from the XSD namespace, zero or more times, followed by one diffgram
            ' element, with lax validation, plus fixed attributes naming the DataSet namespace and
            ' this table's type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet is created only to read its namespace and schema; no data passes
            ' through it.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how an unbounded occurrence count is stated here, so the schema
            ' may repeat any number of times.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs of one makes the diffgram element required; MaxOccurs keeps its default of
            ' one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOBankAccountCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this target namespace, each one is serialized
            ' and compared with the DataSet schema byte by byte; an exact match returns without
            ' adding, so the same schema is not registered twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and reused for every comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Resetting s2 to zero length clears the previous candidate's bytes before
                        ' the next schema is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot be equal, so only same-length
                        ' candidates get the byte-by-byte check, after both positions are rewound.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test and the loop stops at the
                            ' first unequal pair; for two 500-byte streams that first differ at
                            ' byte index 199, s1 stops at position 200.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1's position has reached its length, no unequal pair stopped
                            ' the loop early, and the existing schema is treated as the same one.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every way out, including the
                    ' early Return on a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from the set or when no schema for it matched
            ' byte for byte; the DataSet schema is then added and the same wrapper type is
            ' returned.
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
        ''' Public constructor: sets the table name, then builds the structure inside BeginInit and
        ''' EndInit; InitClass is empty here, so the table ends up with no columns.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two culture objects with the same
            ' name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Deserialization constructor: the base restores the table's structure from the
            ' serialized data, so InitVars runs instead of InitClass.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Returns the number of rows, deleted-but-not-accepted rows included;
                ' Browsable(False) keeps it out of designer property lists.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateMarginInterestJournalRow
            Get
                ' The index is passed to the base row collection, so a value below zero or not
                ' below Count throws there; the cast is valid because every row comes from
                ' NewRowFromBuilder.
                Return CType(Me.Rows(index),spCreateMarginInterestJournalRow)
            End Get
        End Property
        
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
            ' Adds a row made by NewspCreateMarginInterestJournalRow; a row that already belongs
            ' to a table is refused by Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspCreateMarginInterestJournalRow() As spCreateMarginInterestJournalRow
            ' Creates, fills and adds a row in one call; the value array is empty because the
            ' table has no columns, and the new row is returned already attached.
            Dim rowspCreateMarginInterestJournalRow As spCreateMarginInterestJournalRow = CType(Me.NewRow,spCreateMarginInterestJournalRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowspCreateMarginInterestJournalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspCreateMarginInterestJournalRow)
            Return rowspCreateMarginInterestJournalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone obtains a fresh instance through CreateInstance and copies the
            ' structure but no rows; InitVars then runs on the copy.
            Dim cln As spCreateMarginInterestJournalDataTable = CType(MyBase.Clone,spCreateMarginInterestJournalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base class create instances of this typed table instead of a plain
            ' DataTable when it clones or copies.
            Return New spCreateMarginInterestJournalDataTable()
        End Function
        
        ''' <summary>
        ''' Empty because the table defines no columns, so there are no column fields to bind after
        ''' cloning or deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Empty: the table gets no columns, keys or value rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspCreateMarginInterestJournalRow() As spCreateMarginInterestJournalRow
            ' Returns a detached typed row; it joins the table only through
            ' AddspCreateMarginInterestJournalRow or Rows.Add.
            Return CType(Me.NewRow,spCreateMarginInterestJournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base table for every row it creates, so all rows here are of the typed
            ' row class.
            Return New spCreateMarginInterestJournalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Supplies the row class to the base table when it needs the row type.
            Return GetType(spCreateMarginInterestJournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order as the bank-account table: untyped handlers first, then the typed event,
            ' and event arguments are built only when a typed handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.spCreateMarginInterestJournalRowChangedEvent) Is Nothing) Then
                RaiseEvent spCreateMarginInterestJournalRowChanged(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is applied, so a handler's exception reaches the caller that
            ' made the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.spCreateMarginInterestJournalRowChangingEvent) Is Nothing) Then
                RaiseEvent spCreateMarginInterestJournalRowChanging(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is already Deleted here, so only its Original values can be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spCreateMarginInterestJournalRowDeletedEvent) Is Nothing) Then
                RaiseEvent spCreateMarginInterestJournalRowDeleted(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the row's state changes, so its current values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spCreateMarginInterestJournalRowDeletingEvent) Is Nothing) Then
                RaiseEvent spCreateMarginInterestJournalRowDeleting(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespCreateMarginInterestJournalRow(ByVal row As spCreateMarginInterestJournalRow)
            ' Removes the row outright instead of marking it Deleted, so no pending delete remains
            ' for an adapter update.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
