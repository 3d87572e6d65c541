' Defines two strongly typed tables nested in the DsProGenBo DataSet: one holds manual journal
' rows keyed by GLKey, the other holds settlement rows. Typed rows come into being through NewRow,
' which the base DataTable routes to NewRowFromBuilder, and the add methods then fill them in
' column order. InitClass builds the columns and constraints, and InitVars re-points the column
' fields by name after cloning or deserialization. Base row events are re-raised as typed events.
' GetTypedTableSchema describes a table for XML serialization and registers the dataset schema in
' the caller's schema set once.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SELDALIX_GenerateEODManualJournalDataTable
        Inherits TypedTableBase(Of SELDALIX_GenerateEODManualJournalRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging with the typed row before a change to the row is committed,
        ''' and only when a handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODManualJournalRowChanging As SELDALIX_GenerateEODManualJournalRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a row change, such as an add or a field edit, has been
        ''' applied.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODManualJournalRowChanged As SELDALIX_GenerateEODManualJournalRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a row is marked deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODManualJournalRowDeleting As SELDALIX_GenerateEODManualJournalRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once a row has been marked deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODManualJournalRowDeleted As SELDALIX_GenerateEODManualJournalRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewSELDALIX_GenerateEODManualJournalRow. A row owned by another table
        ''' is refused, and a null or already used GLKey fails the unique primary key on that
        ''' column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_GenerateEODManualJournalRow(ByVal row As SELDALIX_GenerateEODManualJournalRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call and returns it. Each non-null rule from
        ''' InitClass is checked when the row is added, so a null GLCode or a duplicate GLKey throws
        ''' here and nothing is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSELDALIX_GenerateEODManualJournalRow(ByVal GLKey As String, ByVal JournalID As String, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal AccDate As Date, ByVal Description As String, ByVal Amount As Decimal, ByVal branch As String, ByVal FundCurrency As String, ByVal UnitPricingFlag As Short) As SELDALIX_GenerateEODManualJournalRow
            Dim rowSELDALIX_GenerateEODManualJournalRow As SELDALIX_GenerateEODManualJournalRow = CType(Me.NewRow,SELDALIX_GenerateEODManualJournalRow)
            ' The array order must follow the column order in InitClass, because ItemArray assigns
            ' by position. For example, the eighth value goes into Amount, so swapping Amount and
            ' Description would put text into a Decimal column and the conversion would fail.
            Dim columnValuesArray() As Object = New Object() {GLKey, JournalID, GLCode, qFundCode, qCurrencyCode, AccDate, Description, Amount, branch, FundCurrency, UnitPricingFlag}
            rowSELDALIX_GenerateEODManualJournalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSELDALIX_GenerateEODManualJournalRow)
            Return rowSELDALIX_GenerateEODManualJournalRow
        End Function
        
        ''' <summary>
        ''' Looks up a row through the primary key set by Constraint1 and returns Nothing when no
        ''' row has that GLKey.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByGLKey(ByVal GLKey As String) As SELDALIX_GenerateEODManualJournalRow
            Return CType(Me.Rows.Find(New Object() {GLKey}),SELDALIX_GenerateEODManualJournalRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema, not the rows, into a fresh instance from
        ''' CreateInstance. The typed column fields on that copy must then be bound to its own
        ''' columns, so InitVars runs before the copy is returned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As SELDALIX_GenerateEODManualJournalDataTable = CType(MyBase.Clone,SELDALIX_GenerateEODManualJournalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes base operations that build a new table of this kind, such as Clone, produce this
        ''' typed class instead of a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New SELDALIX_GenerateEODManualJournalDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field to the column of the same name already in the collection. A name
        ''' that is absent leaves its field as Nothing, so a renamed column must be renamed here and
        ''' in InitClass together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGLKey = MyBase.Columns("GLKey")
            Me.columnJournalID = MyBase.Columns("JournalID")
            Me.columnGLCode = MyBase.Columns("GLCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnbranch = MyBase.Columns("branch")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnUnitPricingFlag = MyBase.Columns("UnitPricingFlag")
        End Sub
        
        ''' <summary>
        ''' Defines the columns in the order that ItemArray and the add overload rely on, then the
        ''' key and the per-column rules.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGLKey = New DataColumn("GLKey", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLKey)
            Me.columnJournalID = New DataColumn("JournalID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournalID)
            Me.columnGLCode = New DataColumn("GLCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnbranch = New DataColumn("branch", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranch)
            Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnUnitPricingFlag = New DataColumn("UnitPricingFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPricingFlag)
            ' Passing True makes this unique constraint the table's primary key, which Rows.Find
            ' in FindByGLKey needs.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnGLKey}, true))
            Me.columnGLKey.AllowDBNull = false
            Me.columnGLKey.Unique = true
            ' Values longer than MaxLength are refused when set. For example, a 20-character GLKey
            ' is rejected because the limit is 19.
            Me.columnGLKey.MaxLength = 19
            ' JournalID has a length limit but no non-null rule, so it may hold DBNull, as may
            ' Description, branch and FundCurrency.
            Me.columnJournalID.MaxLength = 19
            Me.columnGLCode.AllowDBNull = false
            Me.columnGLCode.MaxLength = 30
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnAccDate.AllowDBNull = false
            ' Description is read-only, so changing it on a row already in the table throws. Its
            ' MaxLength is Int32.MaxValue, which sets no practical limit.
            Me.columnDescription.ReadOnly = true
            Me.columnDescription.MaxLength = 2147483647
            Me.columnAmount.AllowDBNull = false
            Me.columnbranch.MaxLength = 50
            Me.columnFundCurrency.MaxLength = 3
            Me.columnUnitPricingFlag.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' The returned row is detached until it is passed to
        ''' AddSELDALIX_GenerateEODManualJournalRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSELDALIX_GenerateEODManualJournalRow() As SELDALIX_GenerateEODManualJournalRow
            Return CType(Me.NewRow,SELDALIX_GenerateEODManualJournalRow)
        End Function
        
        ''' <summary>
        ''' Called by the base DataTable whenever NewRow runs; the builder links the new row to this
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Makes NewRow create typed rows. The CType casts in the add methods,
            ' NewSELDALIX_GenerateEODManualJournalRow and the row events rely on this.
            Return New SELDALIX_GenerateEODManualJournalRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class the table holds, and it must match the class
        ''' that NewRowFromBuilder creates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(SELDALIX_GenerateEODManualJournalRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, then the typed event is raised with the same action, such
        ''' as Add or Change. The cast to the typed row holds because every row here comes from
        ''' NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event backing field is Nothing when no handler is attached, so no typed event
            ' arguments are built in that case.
            If (Not (Me.SELDALIX_GenerateEODManualJournalRowChangedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GenerateEODManualJournalRowChanged(Me, New SELDALIX_GenerateEODManualJournalRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODManualJournalRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. The base handler runs first, then the typed Changing
        ''' event receives the pending row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SELDALIX_GenerateEODManualJournalRowChangingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GenerateEODManualJournalRowChanging(Me, New SELDALIX_GenerateEODManualJournalRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODManualJournalRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a row is marked deleted. The typed Deleted event receives that row, whose
        ''' current values can no longer be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SELDALIX_GenerateEODManualJournalRowDeletedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GenerateEODManualJournalRowDeleted(Me, New SELDALIX_GenerateEODManualJournalRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODManualJournalRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a row is marked deleted, while its values can still be read by the typed
        ''' Deleting handler.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SELDALIX_GenerateEODManualJournalRowDeletingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GenerateEODManualJournalRowDeleting(Me, New SELDALIX_GenerateEODManualJournalRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODManualJournalRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of only marking it deleted,
        ''' so no Deleted row remains for a later update to send.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSELDALIX_GenerateEODManualJournalRow(ByVal row As SELDALIX_GenerateEODManualJournalRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Used as an XML schema provider. It returns a complex type that allows any number of XML
        ''' Schema elements followed by one diffgram element, and it carries fixed attributes for
        ''' the dataset namespace and the table type name. As a side effect, it adds the dataset
        ''' schema to xs unless a byte-identical one is already there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A throwaway dataset instance supplies the namespace and the serializable schema, and
            ' it is never returned.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue means zero or more schema
            ' elements.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' after the optional schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_GenerateEODManualJournalDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Schemas are compared only when the set already holds at least one schema for the
            ' same target namespace; otherwise the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' s1 holds the serialized dataset schema once, and each candidate schema in
                    ' the set is serialized into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is emptied before each candidate so bytes left from an earlier,
                        ' longer schema cannot pass as a match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips most candidates cheaply. For example, a
                        ' 1200-byte candidate is never read byte by byte against an 1180-byte
                        ' dataset schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass and stops at the first
                            ' difference or when s1 is used up. Because of short-circuiting, no
                            ' byte is read once s1 is at its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already registered. Returning here keeps xs from holding
                            ' it twice, and the Finally block still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closes both streams however the block ends: a match, no match, or an
                    ' exception thrown while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or no candidate matched byte for
            ' byte, so the dataset schema is registered here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SELDALIX_GenerateEODSettlementDataTable
        Inherits TypedTableBase(Of SELDALIX_GenerateEODSettlementRow)
        
        ''' <summary>
        ''' Each column field is set by InitClass in the parameterless constructor or by InitVars
        ''' after deserialization, and the matching Column property returns it.
        ''' </summary>
        Private columnqSettleID As DataColumn
        
        Private columnSettleDate As DataColumn
        
        Private columnAccDate As DataColumn
        
        Private columnRevDate As DataColumn
        
        Private columnqEventTrxID As DataColumn
        
        Private columnRemarks As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqCurrencyCode As DataColumn
        
        Private columnqCPCode As DataColumn
        
        Private columnqPaymentModeID As DataColumn
        
        Private columnSettleBankAcc As DataColumn
        
        Private columnBankedAmt As DataColumn
        
        Private columnSettleAmt As DataColumn
        
        Private columnFXGainsAmt As DataColumn
        
        Private columnFCSettAmt As DataColumn
        
        Private columnFCSettCostAmt As DataColumn
        
        Private columnPaymentRef As DataColumn
        
        Private columnVoucherNo As DataColumn
        
        Private columnTrialBalanceRef As DataColumn
        
        Private columnReversalFlag As DataColumn
        
        Private columnRoundAdj As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit surround InitClass so the table stays in initialization mode while
        ''' its columns and constraints are added, and these are finalized together at EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SELDALIX_GenerateEODSettlement"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the table-level settings of a plain DataTable, but not its columns or rows. The
        ''' table passed in must belong to a DataSet, since its DataSet is read for each comparison.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet. Values left unset keep following whatever DataSet this table joins; for
            ' example, a case-sensitive table in a case-insensitive DataSet keeps True.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so en-US against en-GB copies the table's
            ' locale, while equal names leave it inherited.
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
        ''' The base constructor restores the columns and rows from the serialized data, and
        ''' InitClass does not run on this path. InitVars then binds the column fields to the
        ''' restored columns by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties give callers the DataColumn objects themselves, for use in
        ''' indexers, DataView sorting or expressions, without relying on column names.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSettleIDColumn() As DataColumn
            Get
                Return Me.columnqSettleID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RevDateColumn() As DataColumn
            Get
                Return Me.columnRevDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As DataColumn
            Get
                Return Me.columnqEventTrxID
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
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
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
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qPaymentModeIDColumn() As DataColumn
            Get
                Return Me.columnqPaymentModeID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleBankAccColumn() As DataColumn
            Get
                Return Me.columnSettleBankAcc
            End Get
        End Property
        
        ''' <summary>
        ''' BankedAmt, SettleAmt and FXGainsAmt are kept as separate columns, and no code in this
        ''' class derives one from another.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankedAmtColumn() As DataColumn
            Get
                Return Me.columnBankedAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleAmtColumn() As DataColumn
            Get
                Return Me.columnSettleAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXGainsAmtColumn() As DataColumn
            Get
                Return Me.columnFXGainsAmt
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
