' Defines the columns, row events and XML schema hook for two typed tables nested in
' dsCALSAVOAccounting. aaDORDAVIOBankAccountCalsavoDataTable builds fourteen required columns in
' InitClass and a four-column unique primary key. Its NewRowFromBuilder override makes every
' NewRow return the typed row, so the casts in the row factory and event forwarders hold.
' spCreateMarginInterestJournalDataTable defines no columns: its InitClass and InitVars are empty,
' so its rows hold no values. Both tables pass each base row event on to a typed event, and
' GetTypedTableSchema adds the dataset schema to a schema set unless a byte-identical copy is
' already there.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class dsCALSAVOAccounting
        Inherits System.Data.DataSet
        
        Partial Public Class aaDORDAVIOBankAccountCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIOBankAccountCalsavoRow)
            
            ''' <summary>
            ''' Adds the columns in this order, so ordinals follow it: qBankAccNo is 0 and qFundCode
            ''' is 13. Any ItemArray assigned to a row must list its values in the same order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Overloads Sub InitClass()
                Me.columnqBankAccNo = New System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnBankAccName = New System.Data.DataColumn("BankAccName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccName)
                Me.columnqCPCode = New System.Data.DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnPaymentEntity = New System.Data.DataColumn("PaymentEntity", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                Me.columnBankGL = New System.Data.DataColumn("BankGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankGL)
                Me.columnqCurrencyCode = New System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                ' DedicatedBank and the three DefaultedBank columns hold Short values. A value
                ' outside the Int16 range cannot be stored and fails when assigned.
                Me.columnDedicatedBank = New System.Data.DataColumn("DedicatedBank", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDedicatedBank)
                Me.columnDefaultedBankLoc = New System.Data.DataColumn("DefaultedBankLoc", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultedBankLoc)
                Me.columnDefaultedBankFor = New System.Data.DataColumn("DefaultedBankFor", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultedBankFor)
                Me.columnDefaultedBankDist = New System.Data.DataColumn("DefaultedBankDist", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultedBankDist)
                Me.columnBankFlag = New System.Data.DataColumn("BankFlag", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankFlag)
                ' KeyInDate is the only Date column; every other column is String or Short.
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' The final True argument makes these four columns the table's primary key. Adding
                ' a second row with the same qBankAccNo, qCPCode, PaymentEntity and qCurrencyCode
                ' values throws ConstraintException. String matching follows the table's
                ' CaseSensitive setting.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqBankAccNo, Me.columnqCPCode, Me.columnPaymentEntity, Me.columnqCurrencyCode}, true))
                ' Every column rejects DBNull and none has a default value. A row from
                ' NewaaDORDAVIOBankAccountCalsavoRow must have all fourteen columns set before it is added,
                ' or Rows.Add throws NoNullAllowedException.
                Me.columnqBankAccNo.AllowDBNull = false
                ' MaxLength is checked when a value is assigned. A 21-character account number
                ' would throw ArgumentException here instead of being truncated.
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnBankAccName.AllowDBNull = false
                Me.columnBankAccName.MaxLength = 150
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnPaymentEntity.AllowDBNull = false
                Me.columnPaymentEntity.MaxLength = 20
                Me.columnBankGL.AllowDBNull = false
                ' BankGL takes at most six characters.
                Me.columnBankGL.MaxLength = 6
                Me.columnqCurrencyCode.AllowDBNull = false
                ' qCurrencyCode takes at most three characters, so a four-character value is
                ' rejected.
                Me.columnqCurrencyCode.MaxLength = 3
                ' The Short and Date columns get no MaxLength because it applies only to string
                ' columns.
                Me.columnDedicatedBank.AllowDBNull = false
                Me.columnDefaultedBankLoc.AllowDBNull = false
                Me.columnDefaultedBankFor.AllowDBNull = false
                Me.columnDefaultedBankDist.AllowDBNull = false
                Me.columnBankFlag.AllowDBNull = false
                ' BankFlag holds at most a single character.
                Me.columnBankFlag.MaxLength = 1
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOBankAccountCalsavoRow() As aaDORDAVIOBankAccountCalsavoRow
                ' The returned row is detached: it has this table's schema but is not in Rows, and
                ' Count does not change until Rows.Add is called with it.
                Return CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' This override makes NewRow return aaDORDAVIOBankAccountCalsavoRow, which the CType in
                ' NewaaDORDAVIOBankAccountCalsavoRow relies on.
                Return New aaDORDAVIOBankAccountCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it creates typed row arrays for this table.
                Return GetType(aaDORDAVIOBankAccountCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers on the plain RowChanged event run before
                ' the typed event below.
                MyBase.OnRowChanged(e)
                ' Tests the event's hidden backing delegate, so no typed event-args object is
                ' built when nobody has subscribed.
                If (Not (Me.aaDORDAVIOBankAccountCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoRowChanged(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before the change is applied. An exception thrown by a handler
                ' here propagates out of the change and the change is not applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOBankAccountCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoRowChanging(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' By the time this fires the row is in the Deleted state. Handlers that read
                ' e.Row's fields without asking for DataRowVersion.Original get
                ' DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOBankAccountCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoRowDeleted(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Unlike the Deleted event, the row's current values can still be read here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOBankAccountCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoRowDeleting(Me, New aaDORDAVIOBankAccountCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOBankAccountCalsavoRow(ByVal row As aaDORDAVIOBankAccountCalsavoRow)
                ' Rows.Remove takes the row out of the table entirely, with no Deleted state left
                ' to track. This differs from calling Delete on the row, which keeps it in the
                ' table as Deleted.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML type that stands for this table in a serialized schema. It admits
                ' any number of XML Schema elements plus one diffgram element, and carries the
                ' dataset namespace and this table's type name as fixed attributes. The real
                ' column layout travels in the dataset schema registered in xs below.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any count of schema elements,
                ' including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear at least once. MaxOccurs keeps its default of
                ' 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Reads the namespace from a new dataset instance, so it reflects the dataset's
                ' initial settings, not those of any instance already in use.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOBankAccountCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The serializable schema for the whole dataset; every table's column layout lives
                ' in it, not in the type built above.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs has no schema for this target namespace, the comparison is skipped and the
                ' schema is added at once.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the dataset schema once. s2 is reused for each schema already in
                    ' xs and emptied by SetLength before each write.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The length test is a cheap filter. Only schemas that serialize to
                            ' the same number of bytes are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams in step until a pair differs or
                                ' s1 runs out. For two 500-byte streams that first differ at the
                                ' 120th byte, the loop stops with s1.Position at 120, not 500, so
                                ' that schema does not match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position reaching Length means every byte matched. The schema is
                                ' already registered, so it is not added a second time, and the
                                ' Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closes the streams whether the method leaves by the early return, by
                        ' finishing the loop, or by an exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no existing schema matched byte for
                ' byte. A later call with the same schema then takes the early return.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spCreateMarginInterestJournalDataTable
            Inherits System.Data.TypedTableBase(Of spCreateMarginInterestJournalRow)
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass, so column and constraint setup completes as
            ''' one step. InitClass adds nothing for this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCreateMarginInterestJournal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies CaseSensitive, Locale and Namespace only where the source table differs from
            ''' its own dataset, so matching values are left for this table's dataset to supply.
            ''' table.DataSet must not be Nothing, or these comparisons throw
            ''' NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, not by reference.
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
            ''' The base constructor restores the table from serialized data, and InitVars then
            ''' rebinds any column fields; this table has none.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows marked Deleted that have not been
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateMarginInterestJournalRow
                Get
                    ' An index outside 0 to Count-1 throws from Rows(index). The cast holds
                    ' because NewRowFromBuilder makes only typed rows.
                    Return CType(Me.Rows(index),spCreateMarginInterestJournalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the OnRow overrides below, and always
            ''' after the matching base event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateMarginInterestJournalRowChanging As spCreateMarginInterestJournalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateMarginInterestJournalRowChanged As spCreateMarginInterestJournalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateMarginInterestJournalRowDeleting As spCreateMarginInterestJournalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateMarginInterestJournalRowDeleted As spCreateMarginInterestJournalRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCreateMarginInterestJournalRow(ByVal row As spCreateMarginInterestJournalRow)
                ' The row must come from this table's NewspCreateMarginInterestJournalRow and not
                ' already be in a table; otherwise Rows.Add throws ArgumentException.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCreateMarginInterestJournalRow() As spCreateMarginInterestJournalRow
                ' Creates and adds a row in one call. With no columns, there are no values to
                ' pass.
                Dim rowspCreateMarginInterestJournalRow As spCreateMarginInterestJournalRow = CType(Me.NewRow,spCreateMarginInterestJournalRow)
                ' New Object(-1) is a zero-length array. Assigning it as ItemArray sets no column,
                ' which matches this table having none.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspCreateMarginInterestJournalRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspCreateMarginInterestJournalRow)
                Return rowspCreateMarginInterestJournalRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' MyBase.Clone copies the schema without rows and gets its instance from
                ' CreateInstance, so the cast to this type holds. InitVars then rebinds column
                ' fields on the copy.
                Dim cln As spCreateMarginInterestJournalDataTable = CType(MyBase.Clone,spCreateMarginInterestJournalDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Clone depends on this override to produce the typed table instead of a plain
                ' DataTable.
                Return New spCreateMarginInterestJournalDataTable()
            End Function
            
            ''' <summary>
            ''' Empty because the table has no column fields to rebind. Clone and the serialization
            ''' constructor still call it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Adds no columns or constraints, so rows of this table carry no data and no
            ''' uniqueness rule applies.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Overloads Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCreateMarginInterestJournalRow() As spCreateMarginInterestJournalRow
                ' Returns a detached row; it joins the table only through
                ' AddspCreateMarginInterestJournalRow or Rows.Add.
                Return CType(Me.NewRow,spCreateMarginInterestJournalRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' This override makes NewRow return spCreateMarginInterestJournalRow, which the
                ' casts in Item, the Add and New row methods and the event forwarders rely on.
                Return New spCreateMarginInterestJournalRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spCreateMarginInterestJournalRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Raises the typed event only when a handler is attached, after the base
                ' RowChanged event has run.
                If (Not (Me.spCreateMarginInterestJournalRowChangedEvent) Is Nothing) Then
                    RaiseEvent spCreateMarginInterestJournalRowChanged(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' A handler that throws here stops the pending change from being applied.
                If (Not (Me.spCreateMarginInterestJournalRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCreateMarginInterestJournalRowChanging(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' e.Row is already Deleted here. Because the table has no columns, there are no
                ' field values to read anyway.
                If (Not (Me.spCreateMarginInterestJournalRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spCreateMarginInterestJournalRowDeleted(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Fires before the row is marked Deleted.
                If (Not (Me.spCreateMarginInterestJournalRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spCreateMarginInterestJournalRowDeleting(Me, New spCreateMarginInterestJournalRowChangeEvent(CType(e.Row,spCreateMarginInterestJournalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCreateMarginInterestJournalRow(ByVal row As spCreateMarginInterestJournalRow)
                ' Takes the row out of the table outright; unlike Delete on the row, no Deleted
                ' state is kept for tracking.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
