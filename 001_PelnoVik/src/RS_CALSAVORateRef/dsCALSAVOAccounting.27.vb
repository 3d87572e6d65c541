' Defines two typed tables nested in the dsCALSAVOAccounting DataSet: a bank-account table with
' fourteen columns and a four-column composite key, and a margin-interest journal table with no
' columns. Each table turns the base DataTable row callbacks into typed events, builds its typed
' rows through a DataRowBuilder, and hands back typed rows from NewRow and the indexer.
' GetTypedTableSchema describes the bank-account table to XML serialization and registers the
' DataSet's schema in the caller's schema set at most once per matching copy. The journal table's
' constructors call InitClass inside BeginInit/EndInit, and Clone and deserialization call
' InitVars so the new instance is ready to use.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOBankAccountCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOBankAccountCalsavoRow)
            
            ''' <summary>
            ''' Builds the column set in a fixed order and then adds constraints and limits. Columns
            ''' must exist in Columns before the UniqueConstraint can reference them, so the
            ''' constraint line has to stay after every Columns.Add.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Passing Nothing as the expression makes each column a plain stored value rather
                ' than a computed one. MappingType.Element writes it as a child element in XML.
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnBankAccName = New DataColumn("BankAccName", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccName)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnPaymentEntity = New DataColumn("PaymentEntity", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                Me.columnBankGL = New DataColumn("BankGL", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBankGL)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                ' The four Defaulted/Dedicated flags are Short columns, so assigning a value
                ' outside -32768..32767 fails when the value is converted.
                Me.columnDedicatedBank = New DataColumn("DedicatedBank", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDedicatedBank)
                Me.columnDefaultedBankLoc = New DataColumn("DefaultedBankLoc", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultedBankLoc)
                Me.columnDefaultedBankFor = New DataColumn("DefaultedBankFor", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultedBankFor)
                Me.columnDefaultedBankDist = New DataColumn("DefaultedBankDist", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultedBankDist)
                Me.columnBankFlag = New DataColumn("BankFlag", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBankFlag)
                ' KeyInDate is a Date column, so assigning a string goes through conversion on
                ' assignment and fails if the text cannot be parsed.
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' The final True makes this four-column unique constraint the table's primary key.
                ' Two rows with the same qBankAccNo, qCPCode, PaymentEntity and qCurrencyCode but
                ' different qFundCode still collide and raise a ConstraintException on add,
                ' because qFundCode is not part of the key.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqBankAccNo, Me.columnqCPCode, Me.columnPaymentEntity, Me.columnqCurrencyCode}, true))
                ' Every column is set to reject DBNull and none gets a DefaultValue. A row from
                ' NewaaDORDAVIOBankAccountCalsavoRow must therefore have all fourteen columns
                ' assigned before it is added, or the add throws NoNullAllowedException.
                Me.columnqBankAccNo.AllowDBNull = false
                ' MaxLength is enforced on assignment. For example, a four-character value in
                ' qCurrencyCode, whose limit is 3, is rejected with an exception rather than
                ' truncated.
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
                ' BankFlag holds exactly one character at most.
                Me.columnBankFlag.MaxLength = 1
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
            End Sub
            
            ''' <summary>
            ''' Returns a detached row whose columns start as DBNull. It joins the table only when
            ''' it is passed to Rows.Add, and the constraints above are checked at that point.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOBankAccountCalsavoRow() As aaDORDAVIOBankAccountCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it materialises a row, so every row in this table
            ''' is an aaDORDAVIOBankAccountCalsavoRow. That is why the casts in the event methods
            ''' below succeed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaDORDAVIOBankAccountCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to expect, matching the type built in
            ''' NewRowFromBuilder.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOBankAccountCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so untyped RowChanged subscribers are notified before
            ''' the typed event is raised.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing while no handler is attached,
                ' which skips allocating the event-args object.
                If (Not (Me.aaDORDAVIOBankAccountCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoRowChanged(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed. An exception thrown from a handler propagates
            ''' out of the add or edit that triggered it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOBankAccountCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoRowChanging(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By this point the row is in the Deleted state, so handlers reading current column
            ''' values will get an exception.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOBankAccountCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoRowDeleted(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion takes effect, with the same propagation behaviour as the
            ''' Changing event.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOBankAccountCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoRowDeleting(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once rather than marking it Deleted. A
            ''' later adapter update therefore sees no delete for it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOBankAccountCalsavoRow(ByVal row As aaDORDAVIOBankAccountCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns the complex type that XmlSchemaProviderAttribute uses for this table. As a
            ''' side effect, it adds the DataSet's schema to xs unless an equal-looking copy is
            ''' already registered under the same target namespace.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' Allows any number of elements from the XML Schema namespace, with lax
                ' validation, so an inline schema can precede the data.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires at least one element from the diffgram namespace, which carries the row
                ' data.
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace attribute ties the type to this DataSet's namespace.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The fixed tableTypeName lets a reader recognise which typed table the XML
                ' describes.
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOBankAccountCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when xs already holds schemas for this target
                ' namespace. Otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' Serialises our schema once into s1 so each candidate can be compared
                        ' against it byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is truncated before each
                            ' write to avoid leftover bytes from a longer earlier schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only candidates with the same serialized length are compared byte by
                            ' byte. For example, lengths of 812 and 790 skip straight to the next
                            ' candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops at the first
                                ' differing pair or when s1 is used up. The loop body is empty
                                ' because ReadByte advances both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Having reached the end of s1 counts as a match, so the type is
                                ' returned without adding a duplicate schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path, including the early Return inside
                        ' the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema matched, so the DataSet schema is added once
                ' here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spCreateMarginInterestJournalDataTable
            Inherits TypedTableBase(Of spCreateMarginInterestJournalRow)
            
            ''' <summary>
            ''' The parameterless constructor fixes the table name and defines the table's
            ''' structure.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCreateMarginInterestJournal"
                ' InitClass runs between BeginInit and EndInit, so the table finishes initialising
                ' only after all definitions are in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table. table.DataSet must not be Nothing, because
            ''' its CaseSensitive, Locale and Namespace are read for comparison.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is set only when it differs from the DataSet's value, so a
                ' matching table keeps following the DataSet's setting.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names. For example, two separate
                ' CultureInfo objects for the same culture count as equal and are left alone.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used during binary deserialization. The base restores columns and rows, then
            ''' InitVars rebinds any per-column fields.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Hidden from designers' property grids by Browsable(false). It simply reports
            ''' Rows.Count.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index is zero-based, and an index outside 0..Count-1 raises an exception from
            ''' the Rows collection.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateMarginInterestJournalRow
                Get
                    Return CType(Me.Rows(index),spCreateMarginInterestJournalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised by the On* overrides after the matching base
            ''' callback has run.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateMarginInterestJournalRowChanging As spCreateMarginInterestJournalRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateMarginInterestJournalRowChanged As spCreateMarginInterestJournalRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateMarginInterestJournalRowDeleting As spCreateMarginInterestJournalRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateMarginInterestJournalRowDeleted As spCreateMarginInterestJournalRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built elsewhere, which must come from this table's
            ''' NewspCreateMarginInterestJournalRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCreateMarginInterestJournalRow(ByVal row As spCreateMarginInterestJournalRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. With no columns, there are no values to
            ''' pass.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCreateMarginInterestJournalRow() As spCreateMarginInterestJournalRow
                Dim rowspCreateMarginInterestJournalRow As spCreateMarginInterestJournalRow = CType(Me.NewRow,spCreateMarginInterestJournalRow)
                ' New Object(-1) {} is a zero-length array, matching the table's zero columns, so
                ' setting ItemArray assigns nothing.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspCreateMarginInterestJournalRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspCreateMarginInterestJournalRow)
                Return rowspCreateMarginInterestJournalRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone builds the copy through CreateInstance, so the result is this typed
            ''' table. InitVars is then called on the copy.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As spCreateMarginInterestJournalDataTable = CType(MyBase.Clone,spCreateMarginInterestJournalDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Supplies the typed instance that the base Clone and other base factory paths use.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spCreateMarginInterestJournalDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds per-column fields after cloning or deserialization. The table has no
            ''' columns, so there is nothing to bind.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Defines no columns or constraints, so rows of this table carry no values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that is not yet in Rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCreateMarginInterestJournalRow() As spCreateMarginInterestJournalRow
                Return CType(Me.NewRow,spCreateMarginInterestJournalRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row the base table creates goes through this method, which keeps the typed
                ' casts in the event methods valid.
                Return New spCreateMarginInterestJournalRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spCreateMarginInterestJournalRow)
            End Function
            
            ''' <summary>
            ''' Notifies untyped subscribers first, then raises the typed event only when a handler
            ''' is attached.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spCreateMarginInterestJournalRowChangedEvent) Is Nothing) Then
                    RaiseEvent spCreateMarginInterestJournalRowChanged(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed. An exception from a handler propagates to the
            ''' caller.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spCreateMarginInterestJournalRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCreateMarginInterestJournalRowChanging(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row is already Deleted when this is raised.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spCreateMarginInterestJournalRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spCreateMarginInterestJournalRowDeleted(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the deletion takes effect.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spCreateMarginInterestJournalRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spCreateMarginInterestJournalRowDeleting(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the row out of the table immediately, without leaving a Deleted entry behind.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCreateMarginInterestJournalRow(ByVal row As spCreateMarginInterestJournalRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
