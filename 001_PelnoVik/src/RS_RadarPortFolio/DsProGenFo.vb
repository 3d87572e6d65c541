' Holds two strongly typed DataTables nested inside the DsProGenFo DataSet, one for instruction
' history rows and one for instruction transaction rows. The history table creates its 22 columns
' in InitClass, makes every one non-nullable, caps string lengths and makes qInstructionID a
' unique primary key, while InitVars re-fetches the same columns by name for a table whose columns
' already exist. Row creation goes through NewRowFromBuilder so rows come back typed, and each
' base row event is re-raised as a typed event after the base handlers run. GetTypedTableSchema
' describes the table for XML serialization and adds the DataSet schema to a schema set unless a
' byte-identical copy is already there. The transaction table keeps its columns in fields and
' exposes them through read-only properties, with constructors for a new table, a copy of another
' table's settings, and deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class FoDORDAVIOInstructionTrnHstDataTable
            Inherits TypedTableBase(Of FoDORDAVIOInstructionTrnHstRow)
            
            ''' <summary>
            ''' Each column field is set either by InitClass, which creates the column and stores it
            ''' here, or by InitVars, which looks it up by name; code reading these fields therefore
            ''' sees the column objects actually held in MyBase.Columns.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            Private columnqInstructionID As DataColumn
            
            Private columnqRepresentativeID As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnUnit As DataColumn
            
            Private columnPriceType As DataColumn
            
            Private columnPriceMax As DataColumn
            
            Private columnPriceMin As DataColumn
            
            Private columnRemark As DataColumn
            
            Private columnExpiryDate As DataColumn
            
            Private columnEmail_Status As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnCreated_TimeStamp As DataColumn
            
            Private columnCreated_User As DataColumn
            
            Private columnCancelled_TimeStamp As DataColumn
            
            Private columnCancelled_User As DataColumn
            
            Private columnExecuted_TimeStamp As DataColumn
            
            Private columnExecuted_User As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Fetches each column by name instead of creating it, for a table whose columns
                ' already exist. A name lookup in DataColumnCollection returns Nothing when no
                ' column has that name, so a table loaded without, say, a Remark column leaves
                ' columnRemark as Nothing rather than failing here; the failure appears later,
                ' where the field is used.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqInstructionID = MyBase.Columns("qInstructionID")
                Me.columnqRepresentativeID = MyBase.Columns("qRepresentativeID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnUnit = MyBase.Columns("Unit")
                Me.columnPriceType = MyBase.Columns("PriceType")
                Me.columnPriceMax = MyBase.Columns("PriceMax")
                Me.columnPriceMin = MyBase.Columns("PriceMin")
                Me.columnRemark = MyBase.Columns("Remark")
                Me.columnExpiryDate = MyBase.Columns("ExpiryDate")
                Me.columnEmail_Status = MyBase.Columns("Email_Status")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnCreated_TimeStamp = MyBase.Columns("Created_TimeStamp")
                Me.columnCreated_User = MyBase.Columns("Created_User")
                Me.columnCancelled_TimeStamp = MyBase.Columns("Cancelled_TimeStamp")
                Me.columnCancelled_User = MyBase.Columns("Cancelled_User")
                Me.columnExecuted_TimeStamp = MyBase.Columns("Executed_TimeStamp")
                Me.columnExecuted_User = MyBase.Columns("Executed_User")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is built with no expression and MappingType.Element, so it holds
                ' stored values and is written as a child element in XML. Columns are added in the
                ' order created, and that order is the table's column order, so positional access
                ' such as row(0) returns HistoryDate.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqInstructionID = New DataColumn("qInstructionID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInstructionID)
                Me.columnqRepresentativeID = New DataColumn("qRepresentativeID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRepresentativeID)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' Unit is Decimal while PriceMax and PriceMin are Double, so unit counts keep
                ' exact decimal digits but prices are binary floating point; 0.1 stored as a price
                ' is not exactly 0.1, so prices are better compared with a tolerance than with =.
                Me.columnUnit = New DataColumn("Unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnit)
                Me.columnPriceType = New DataColumn("PriceType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceType)
                Me.columnPriceMax = New DataColumn("PriceMax", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceMax)
                Me.columnPriceMin = New DataColumn("PriceMin", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceMin)
                Me.columnRemark = New DataColumn("Remark", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemark)
                Me.columnExpiryDate = New DataColumn("ExpiryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpiryDate)
                Me.columnEmail_Status = New DataColumn("Email_Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail_Status)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnCreated_TimeStamp = New DataColumn("Created_TimeStamp", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_TimeStamp)
                Me.columnCreated_User = New DataColumn("Created_User", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_User)
                Me.columnCancelled_TimeStamp = New DataColumn("Cancelled_TimeStamp", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_TimeStamp)
                Me.columnCancelled_User = New DataColumn("Cancelled_User", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_User)
                Me.columnExecuted_TimeStamp = New DataColumn("Executed_TimeStamp", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_TimeStamp)
                Me.columnExecuted_User = New DataColumn("Executed_User", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_User)
                ' The final True makes this constraint the table's primary key, so PrimaryKey
                ' becomes qInstructionID alone and Rows.Find(id) searches on it. Adding a second
                ' row whose instruction ID is already present raises a ConstraintException, so the
                ' table holds at most one row per instruction ID.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqInstructionID}, true))
                ' Every column of this table is made non-nullable. A new row starts with DBNull in
                ' each column, so all 22 values must be assigned before Rows.Add or a
                ' NoNullAllowedException is raised; this includes the Cancelled_ and Executed_
                ' timestamp and user columns, which therefore need a value even for a row that was
                ' never cancelled or executed.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqInstructionID.AllowDBNull = false
                Me.columnqInstructionID.Unique = true
                ' MaxLength limits string length and is checked when a value is assigned:
                ' qInstructionID accepts up to 19 characters, so setting a 20-character ID raises
                ' an ArgumentException. The other limits below work the same way, for example
                ' qTrnCode takes at most 4 characters and qProductType at most 3.
                Me.columnqInstructionID.MaxLength = 19
                Me.columnqRepresentativeID.AllowDBNull = false
                Me.columnqRepresentativeID.MaxLength = 25
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 4
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                ' Unit, the two prices and the date columns get no MaxLength, only the non-null
                ' rule.
                Me.columnUnit.AllowDBNull = false
                Me.columnPriceType.AllowDBNull = false
                Me.columnPriceType.MaxLength = 25
                Me.columnPriceMax.AllowDBNull = false
                Me.columnPriceMin.AllowDBNull = false
                Me.columnRemark.AllowDBNull = false
                Me.columnRemark.MaxLength = 150
                Me.columnExpiryDate.AllowDBNull = false
                Me.columnEmail_Status.AllowDBNull = false
                Me.columnEmail_Status.MaxLength = 150
                Me.columnStatus.AllowDBNull = false
                ' Status takes at most one character, so assigning a two-character value raises an
                ' ArgumentException.
                Me.columnStatus.MaxLength = 1
                Me.columnCreated_TimeStamp.AllowDBNull = false
                Me.columnCreated_User.AllowDBNull = false
                Me.columnCreated_User.MaxLength = 50
                Me.columnCancelled_TimeStamp.AllowDBNull = false
                Me.columnCancelled_User.AllowDBNull = false
                Me.columnCancelled_User.MaxLength = 50
                Me.columnExecuted_TimeStamp.AllowDBNull = false
                Me.columnExecuted_User.AllowDBNull = false
                Me.columnExecuted_User.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewFoDORDAVIOInstructionTrnHstRow() As FoDORDAVIOInstructionTrnHstRow
                ' NewRow builds the row through the NewRowFromBuilder override below, so this cast
                ' cannot fail. The row comes back detached with the table's schema; it is not in
                ' Rows until passed to Rows.Add, and that Add is where the unique and non-null
                ' rules set in InitClass are enforced.
                Return CType(Me.NewRow,FoDORDAVIOInstructionTrnHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This override is what makes every row created by the table a
                ' FoDORDAVIOInstructionTrnHstRow.
                Return New FoDORDAVIOInstructionTrnHstRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Returns the typed row class to the base table, which uses it where it needs the
                ' row type, such as when it creates arrays of rows.
                Return GetType(FoDORDAVIOInstructionTrnHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so handlers of the untyped RowChanged event see the
                ' change before the typed event fires. The test on the event's hidden backing
                ' field skips building the event args when nobody has subscribed; e.Action passes
                ' on what happened, such as Add or Change.
                MyBase.OnRowChanged(e)
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowChanged(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern for the notice raised before a change is applied, so handlers of
                ' both the untyped and the typed RowChanging event see the row ahead of the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowChanging(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after the row is marked deleted; for a row that had original values,
                ' reading its current values then raises DeletedRowInaccessibleException, so
                ' handlers read the Original version, for example row(column,
                ' DataRowVersion.Original).
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowDeleted(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before the deletion takes effect, while the row's current values can still
                ' be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowDeleting(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOInstructionTrnHstRow(ByVal row As FoDORDAVIOInstructionTrnHstRow)
                ' Rows.Remove takes the row out of the collection at once, unlike row.Delete,
                ' which only marks it; a removed row leaves no Deleted entry behind, so a later
                ' data adapter update sends no delete for it.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Builds the complex type that stands for this table in an XML schema; the XML
                ' serializer calls a method of this name when a class's XmlSchemaProvider
                ' attribute names it. A fresh DsProGenFo instance supplies both the namespace and
                ' the full DataSet schema.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The sequence mirrors how a DataTable serializes itself: zero or more elements
                ' from the XML Schema namespace, which carry an inline schema, then at least one
                ' element from the diffgram namespace, which carries the rows. MaxOccurs at
                ' Decimal.MaxValue stands for unbounded, and Lax processing validates those
                ' elements only where a schema for them is available.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two attributes with fixed values pin the DataSet namespace and the table type
                ' name, so a schema consumer can tell which typed table the element maps to.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoDORDAVIOInstructionTrnHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable returns the whole DataSet schema. When the set already
                ' holds schemas under the same target namespace, the loop below checks whether one
                ' of them is byte-for-byte the same as this one before anything is added.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' s1 holds this DataSet's schema, written once; s2 is reused for each
                        ' candidate in turn.
                        dsSchema.Write(s1)
                        ' Schemas(namespace) yields every schema in the set with that target
                        ' namespace, so several candidates may be compared.
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' SetLength(0) empties s2 before each candidate is written, so bytes
                            ' of an earlier, longer schema cannot trail after a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Length is compared first as a cheap filter: a 4,998-byte candidate
                            ' against a 5,000-byte s1 is skipped without reading a byte. With
                            ' equal lengths both streams are rewound and compared one byte at a
                            ' time.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty; all the work is in the condition, which
                                ' reads one byte from each stream per test and stops at the end of
                                ' s1 or at the first pair that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 at its end means the loop ran out of bytes rather than
                                ' stopping on a difference early; a difference found at the 10th
                                ' byte of 5,000 leaves Position at 10, so that candidate is passed
                                ' over. On a match the type is returned and the schema is not
                                ' added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both memory streams on every exit, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set has no schema under this namespace or no candidate matched;
                ' the returned type is the same on both paths, and only whether dsSchema is added
                ' to the set differs. A set that already holds a different schema under this
                ' namespace gets this one added beside it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoDORDAVIOInstructionTrnDataTable
            Inherits TypedTableBase(Of FoDORDAVIOInstructionTrnRow)
            
            ''' <summary>
            ''' Column fields of the transaction table, returned by the read-only properties below.
            ''' Besides columns whose names also appear in the history table, it carries trade and
            ''' settle dates, a single Price, groups of DCI_, FX_ and DIS_ columns, and PlacedVia.
            ''' </summary>
            Private columnqInstructionID As DataColumn
            
            Private columnqRepresentativeID As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnSettleDate As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnUnit As DataColumn
            
            Private columnPrice As DataColumn
            
            Private columnDCI_CurrencyPair As DataColumn
            
            Private columnDCI_BaseCurrency As DataColumn
            
            Private columnDCI_AltCurrency As DataColumn
            
            Private columnDCI_Tenor As DataColumn
            
            Private columnDCI_SpotRate As DataColumn
            
            Private columnDCI_StrikeRate As DataColumn
            
            Private columnDCI_Yield As DataColumn
            
            Private columnFX_BuyCur As DataColumn
            
            Private columnFX_SellCur As DataColumn
            
            Private columnFX_BuyRetailAmt As DataColumn
            
            Private columnFX_SellRetailAmt As DataColumn
            
            Private columnFX_ExchgRateRetail As DataColumn
            
            Private columnFX_SettCurrency As DataColumn
            
            Private columnFX_CurrencyPair As DataColumn
            
            Private columnDIS_FundManager As DataColumn
            
            Private columnDIS_Market As DataColumn
            
            Private columnDIS_PriceLimit As DataColumn
            
            Private columnPlacedVia As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnRemark As DataColumn
            
            Private columnEmail_Status As DataColumn
            
            Private columnCreated_TimeStamp As DataColumn
            
            Private columnCreated_User As DataColumn
            
            Private columnCancelled_TimeStamp As DataColumn
            
            Private columnCancelled_User As DataColumn
            
            Private columnExecuted_TimeStamp As DataColumn
            
            Private columnExecuted_User As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                ' Creates an empty table named FoDORDAVIOInstructionTrn. TableName is set before
                ' anything else, and BeginInit and EndInit bracket InitClass so the setup it does
                ' is handled as one initialization step.
                MyBase.New
                Me.TableName = "FoDORDAVIOInstructionTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies settings, not columns or rows, from an existing table. The table passed
                ' in must belong to a DataSet, since each test reads table.DataSet. CaseSensitive,
                ' Locale and Namespace are copied only when the source table overrides its
                ' DataSet's value; otherwise they are left alone, so this table follows the
                ' DataSet it is added to.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString, for example en-US against
                ' th-TH, so two separate CultureInfo objects for the same culture count as equal
                ' here.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case, with no comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' Deserialization path: the base constructor rebuilds the table from info, and
                ' InitVars is called after it instead of InitClass, so no columns are created a
                ' second time.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qInstructionIDColumn() As DataColumn
                Get
                    ' Each property returns the field as it stands: the same DataColumn object
                    ' held in Columns once InitClass or InitVars has set it, Nothing before that.
                    ' Passing it to a row, as in row(table.qInstructionIDColumn), reaches the
                    ' value without a lookup by name.
                    Return Me.columnqInstructionID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qRepresentativeIDColumn() As DataColumn
                Get
                    Return Me.columnqRepresentativeID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    ' TradeDate and SettleDate have no counterpart in the history table, which has
                    ' HistoryDate and ExpiryDate instead.
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UnitColumn() As DataColumn
                Get
                    Return Me.columnUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As DataColumn
                Get
                    ' This table has a single Price column where the history table has PriceMax
                    ' and PriceMin.
                    Return Me.columnPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DCI_CurrencyPairColumn() As DataColumn
                Get
                    ' The DCI_ group of properties runs from here through DCI_YieldColumn.
                    Return Me.columnDCI_CurrencyPair
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DCI_BaseCurrencyColumn() As DataColumn
                Get
                    Return Me.columnDCI_BaseCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DCI_AltCurrencyColumn() As DataColumn
                Get
                    Return Me.columnDCI_AltCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DCI_TenorColumn() As DataColumn
                Get
                    Return Me.columnDCI_Tenor
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DCI_SpotRateColumn() As DataColumn
                Get
                    Return Me.columnDCI_SpotRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DCI_StrikeRateColumn() As DataColumn
                Get
                    Return Me.columnDCI_StrikeRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DCI_YieldColumn() As DataColumn
                Get
                    Return Me.columnDCI_Yield
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FX_BuyCurColumn() As DataColumn
                Get
                    ' The FX_ group runs from here through FX_CurrencyPairColumn; FX_CurrencyPair
                    ' is a column of its own, separate from DCI_CurrencyPair.
                    Return Me.columnFX_BuyCur
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FX_SellCurColumn() As DataColumn
                Get
                    Return Me.columnFX_SellCur
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FX_BuyRetailAmtColumn() As DataColumn
                Get
                    Return Me.columnFX_BuyRetailAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FX_SellRetailAmtColumn() As DataColumn
                Get
                    Return Me.columnFX_SellRetailAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FX_ExchgRateRetailColumn() As DataColumn
                Get
                    Return Me.columnFX_ExchgRateRetail
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FX_SettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnFX_SettCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FX_CurrencyPairColumn() As DataColumn
                Get
                    Return Me.columnFX_CurrencyPair
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DIS_FundManagerColumn() As DataColumn
                Get
                    ' The DIS_ group is DIS_FundManager, DIS_Market and DIS_PriceLimit.
                    Return Me.columnDIS_FundManager
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DIS_MarketColumn() As DataColumn
                Get
                    Return Me.columnDIS_Market
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DIS_PriceLimitColumn() As DataColumn
                Get
                    Return Me.columnDIS_PriceLimit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PlacedViaColumn() As DataColumn
                Get
                    ' PlacedVia appears only in this table, not in the history table.
                    Return Me.columnPlacedVia
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    ' Status, Remark and Email_Status share their names with history table
                    ' columns, but each table owns its own DataColumn objects, so a column taken
                    ' from one table cannot index a row of the other; that raises an
                    ' ArgumentException.
                    Return Me.columnStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property RemarkColumn() As DataColumn
                Get
                    Return Me.columnRemark
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Email_StatusColumn() As DataColumn
                Get
                    Return Me.columnEmail_Status
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Created_TimeStampColumn() As DataColumn
                Get
                    ' The audit columns pair a timestamp with a user: Created_TimeStamp with
                    ' Created_User, and Cancelled_TimeStamp with Cancelled_User.
                    Return Me.columnCreated_TimeStamp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Created_UserColumn() As DataColumn
                Get
                    Return Me.columnCreated_User
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Cancelled_TimeStampColumn() As DataColumn
                Get
                    Return Me.columnCancelled_TimeStamp
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
