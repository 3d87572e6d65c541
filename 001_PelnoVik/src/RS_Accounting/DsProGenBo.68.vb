' Defines typed tables inside the DsProGenBo DataSet: one holds journal lines keyed by a unique
' GLKey, the other holds settlement records. A row is created through NewRow, which the base table
' routes to NewRowFromBuilder so that it comes back as the typed row class; the row is then filled
' by position through ItemArray and added to Rows, where the constraints are checked. The private
' column fields are shared state: InitClass creates them on a new table, and InitVars binds them
' again by name after Clone or deserialization, so both must use the same column names.
' GetTypedTableSchema provides the XML schema type used for serialization, and adds the dataset
' schema to the caller's set only when an identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_GenerateEODManualJournalDataTable
        Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GenerateEODManualJournalRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base table's own notification, before the change is
        ''' committed; handlers receive the row already cast to the typed row class, together with
        ''' the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODManualJournalRowChanging As SELDALIX_GenerateEODManualJournalRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged once a change has been applied, with the same typed arguments
        ''' as the Changing event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODManualJournalRowChanged As SELDALIX_GenerateEODManualJournalRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row still holds its current values, before it is
        ''' marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODManualJournalRowDeleting As SELDALIX_GenerateEODManualJournalRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row state has become Deleted, so handlers must read
        ''' its values through DataRowVersion.Original.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODManualJournalRowDeleted As SELDALIX_GenerateEODManualJournalRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_GenerateEODManualJournalRow(ByVal row As SELDALIX_GenerateEODManualJournalRow)
            ' The row should come from NewSELDALIX_GenerateEODManualJournalRow on this table; a row
            ' that already belongs to a table cannot be added again.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from eleven values in one call. The parameter order must match the
        ''' column order set up in InitClass, because ItemArray assigns values by position; for
        ''' example, Amount is the eighth value and so lands in the eighth column, the Decimal
        ''' Amount column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSELDALIX_GenerateEODManualJournalRow(ByVal GLKey As String, ByVal JournalID As String, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal AccDate As Date, ByVal Description As String, ByVal Amount As Decimal, ByVal branch As String, ByVal FundCurrency As String, ByVal UnitPricingFlag As Short) As SELDALIX_GenerateEODManualJournalRow
            ' The cast succeeds because NewRow calls the NewRowFromBuilder override, which creates
            ' the typed row.
            Dim rowSELDALIX_GenerateEODManualJournalRow As SELDALIX_GenerateEODManualJournalRow = CType(Me.NewRow,SELDALIX_GenerateEODManualJournalRow)
            Dim columnValuesArray() As Object = New Object() {GLKey, JournalID, GLCode, qFundCode, qCurrencyCode, AccDate, Description, Amount, branch, FundCurrency, UnitPricingFlag}
            ' The values are assigned by ordinal, so reordering the columns in InitClass without
            ' reordering this array would put values into the wrong columns or fail on type
            ' conversion.
            rowSELDALIX_GenerateEODManualJournalRow.ItemArray = columnValuesArray
            ' On Add, the GLKey unique constraint and the non-null rules are checked; a second row
            ' with an existing GLKey raises ConstraintException and is not added.
            Me.Rows.Add(rowSELDALIX_GenerateEODManualJournalRow)
            Return rowSELDALIX_GenerateEODManualJournalRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by the table's primary key, which the constraint added in InitClass sets
        ''' to the single column GLKey; the lookup returns Nothing when no row has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByGLKey(ByVal GLKey As String) As SELDALIX_GenerateEODManualJournalRow
            Return CType(Me.Rows.Find(New Object() {GLKey}),SELDALIX_GenerateEODManualJournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance obtained from CreateInstance,
            ' but that instance's column fields are not set, so InitVars binds them to the copied
            ' columns before the clone is used.
            Dim cln As SELDALIX_GenerateEODManualJournalDataTable = CType(MyBase.Clone,SELDALIX_GenerateEODManualJournalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs an empty table of the same kind, for
            ' example while cloning, so that the copy is the typed class and not a plain
            ' DataTable.
            Return New SELDALIX_GenerateEODManualJournalDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGLKey = Me.Columns("GLKey")
            Me.columnJournalID = Me.Columns("JournalID")
            Me.columnGLCode = Me.Columns("GLCode")
            Me.columnqFundCode = Me.Columns("qFundCode")
            Me.columnqCurrencyCode = Me.Columns("qCurrencyCode")
            Me.columnAccDate = Me.Columns("AccDate")
            Me.columnDescription = Me.Columns("Description")
            Me.columnAmount = Me.Columns("Amount")
            Me.columnbranch = Me.Columns("branch")
            Me.columnFundCurrency = Me.Columns("FundCurrency")
            Me.columnUnitPricingFlag = Me.Columns("UnitPricingFlag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Creates the columns in a fixed order, and that order defines the ordinals that the
            ' ItemArray in AddSELDALIX_GenerateEODManualJournalRow depends on.
            Me.columnGLKey = New Global.System.Data.DataColumn("GLKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGLKey)
            Me.columnJournalID = New Global.System.Data.DataColumn("JournalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJournalID)
            Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGLCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnqCurrencyCode)
            Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAccDate)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDescription)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAmount)
            Me.columnbranch = New Global.System.Data.DataColumn("branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbranch)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFundCurrency)
            Me.columnUnitPricingFlag = New Global.System.Data.DataColumn("UnitPricingFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUnitPricingFlag)
            ' Passing true makes this unique constraint the primary key, which is what FindByGLKey
            ' and Rows.Find need in order to work.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGLKey}, true))
            ' Together with the constraint, this makes GLKey a required, non-repeating key of at
            ' most 19 characters; a longer string raises ArgumentException when it is assigned.
            Me.columnGLKey.AllowDBNull = false
            Me.columnGLKey.Unique = true
            Me.columnGLKey.MaxLength = 19
            Me.columnJournalID.MaxLength = 19
            ' GLCode, qFundCode, qCurrencyCode, AccDate, Amount and UnitPricingFlag must hold
            ' values, while JournalID, branch and FundCurrency may be left null.
            Me.columnGLCode.AllowDBNull = false
            Me.columnGLCode.MaxLength = 30
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            ' The currency code columns, here and in FundCurrency, are limited to three
            ' characters.
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnAccDate.AllowDBNull = false
            ' Description is read-only, and its MaxLength is Integer.MaxValue, which places no
            ' practical limit on its length.
            Me.columnDescription.ReadOnly = true
            Me.columnDescription.MaxLength = 2147483647
            Me.columnAmount.AllowDBNull = false
            Me.columnbranch.MaxLength = 50
            Me.columnFundCurrency.MaxLength = 3
            Me.columnUnitPricingFlag.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSELDALIX_GenerateEODManualJournalRow() As SELDALIX_GenerateEODManualJournalRow
            ' Returns a detached row that holds column defaults; it does not become part of the
            ' table until it is passed to AddSELDALIX_GenerateEODManualJournalRow.
            Return CType(Me.NewRow,SELDALIX_GenerateEODManualJournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base NewRow and when rows are loaded, so every row in this table is
            ' the typed row class.
            Return New SELDALIX_GenerateEODManualJournalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type to use when it allocates row arrays.
            Return GetType(SELDALIX_GenerateEODManualJournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain DataTable subscribers are notified before the
            ' typed event is raised.
            MyBase.OnRowChanged(e)
            ' The event's hidden backing field is Nothing when no handler is attached, and in that
            ' case no event arguments are built.
            If (Not (Me.SELDALIX_GenerateEODManualJournalRowChangedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GenerateEODManualJournalRowChanged(Me, New SELDALIX_GenerateEODManualJournalRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODManualJournalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SELDALIX_GenerateEODManualJournalRowChangingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GenerateEODManualJournalRowChanging(Me, New SELDALIX_GenerateEODManualJournalRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODManualJournalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is marked Deleted, and handlers of the typed event see it in
            ' that state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.SELDALIX_GenerateEODManualJournalRowDeletedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GenerateEODManualJournalRowDeleted(Me, New SELDALIX_GenerateEODManualJournalRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODManualJournalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SELDALIX_GenerateEODManualJournalRowDeletingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GenerateEODManualJournalRowDeleting(Me, New SELDALIX_GenerateEODManualJournalRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODManualJournalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSELDALIX_GenerateEODManualJournalRow(ByVal row As SELDALIX_GenerateEODManualJournalRow)
            ' Rows.Remove takes the row out entirely instead of marking it Deleted, so no deletion
            ' remains for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset instance is used only to read its namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The inline schema element is optional and may repeat without limit, since
            ' Decimal.MaxValue stands for unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, and only at its minimum of one, because
            ' MaxOccurs is left at its default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_GenerateEODManualJournalDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas under the dataset's target namespace, each of
            ' them is serialized and compared byte by byte with the dataset schema. An identical
            ' match returns at once, so the same schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The second stream is reused for every candidate schema, so it is
                        ' truncated before each write.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be identical, so the byte comparison
                        ' runs only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until a byte differs or the first stream
                            ' ends. For two identical 100-byte schemas the position reaches 100,
                            ' which equals the length, so the schema counts as a match; if they
                            ' differ at byte 40, the position stops at 40, below the length, and
                            ' the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed in every case, including the early return on a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with that namespace exists or none of them matched byte for
            ' byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SELDALIX_GenerateEODSettlementDataTable
        Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GenerateEODSettlementRow)
        
        ''' <summary>
        ''' Each of these fields caches one column of the settlement table; the matching Column
        ''' property returns it, and the constructors fill it through InitClass or InitVars.
        ''' </summary>
        Private columnqSettleID As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnAccDate As Global.System.Data.DataColumn
        
        Private columnRevDate As Global.System.Data.DataColumn
        
        Private columnqEventTrxID As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnqPaymentModeID As Global.System.Data.DataColumn
        
        Private columnSettleBankAcc As Global.System.Data.DataColumn
        
        Private columnBankedAmt As Global.System.Data.DataColumn
        
        Private columnSettleAmt As Global.System.Data.DataColumn
        
        Private columnFXGainsAmt As Global.System.Data.DataColumn
        
        Private columnFCSettAmt As Global.System.Data.DataColumn
        
        Private columnFCSettCostAmt As Global.System.Data.DataColumn
        
        Private columnPaymentRef As Global.System.Data.DataColumn
        
        Private columnVoucherNo As Global.System.Data.DataColumn
        
        Private columnTrialBalanceRef As Global.System.Data.DataColumn
        
        Private columnReversalFlag As Global.System.Data.DataColumn
        
        Private columnRoundAdj As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit wrap InitClass so that the table defers its initialization
            ' checks until all columns are defined.
            MyBase.New
            Me.TableName = "SELDALIX_GenerateEODSettlement"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are taken over only where the source table
            ' overrides its DataSet, so values that it only inherits keep following the owning
            ' DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The locales are compared by their string names rather than as objects.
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
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the cached fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' This property and the other Column properties return the cached DataColumn objects, for
        ''' use in filters, sorting, binding or reading a row by column without a name lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSettleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqSettleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RevDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qPaymentModeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqPaymentModeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleBankAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleBankAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankedAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankedAmt
            End Get
        End Property
        
        ''' <summary>
        ''' These properties return Nothing if they are read before InitClass or InitVars has set
        ''' their fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXGainsAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFXGainsAmt
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
