' Part of a typed DataSet that describes two instruction tables: a history table and a live
' instruction table. For the history table, the code defines its columns and constraints, creates
' typed rows, and re-raises the base row events as typed events. It also supplies an XML schema
' description for serializers through GetTypedTableSchema. For the live table, it holds one
' DataColumn field per column and exposes each through a read-only property, with constructors for
' new, copied and deserialized tables, a row count, a typed indexer and typed row events. In both
' tables, a new row comes from NewRow, which calls NewRowFromBuilder, so the row handed back is
' already the typed row class.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_OmgeoAdapter
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class FoDORDAVIOInstructionTrnHstDataTable
        Inherits TypedTableBase(Of FoDORDAVIOInstructionTrnHstRow)
        
        ''' <summary>
        ''' Builds the history table's schema in one pass: it creates each column, adds a
        ''' primary-key constraint, then sets nullability and length limits. Columns are added in
        ''' the order shown, so each column's ordinal matches its position in this method. Code that
        ''' reads rows by index depends on that order. MappingType.Element makes each column
        ''' serialize as a child XML element rather than an attribute.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' HistoryDate is the first column, ordinal 0. Its type is Date, so values assigned to
            ' it must convert to DateTime or the assignment throws.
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
            ' Unit is Decimal, while PriceMax and PriceMin below are Double. Values stored in
            ' these columns must convert to those types, and Decimal and Double do not round the
            ' same way.
            Me.columnUnit = New DataColumn("Unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit)
            Me.columnPriceType = New DataColumn("PriceType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceType)
            ' PriceMax and PriceMin are separate Double columns. Nothing in this setup relates one
            ' to the other, so no ordering between them is enforced here.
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
            ' Passing True as the third argument makes this unique constraint the table's primary
            ' key. Adding a row whose qInstructionID matches an existing row therefore throws a
            ' ConstraintException, and Rows.Find can look rows up by that value.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqInstructionID}, true))
            ' Every column in this table is set to refuse DBNull. A new row must have every field
            ' assigned before Rows.Add, or adding it throws NoNullAllowedException, because a
            ' column with no default starts as DBNull.
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqInstructionID.AllowDBNull = false
            ' Unique is set as well as the primary-key constraint above. Both describe the same
            ' single column, qInstructionID.
            Me.columnqInstructionID.Unique = true
            ' MaxLength applies only to string columns. For example, a 19-character qInstructionID
            ' is accepted, but a 20-character one makes the assignment throw an ArgumentException.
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
            ' Status holds at most one character, so a status must be stored as a single-character
            ' code. A two-character value such as "AB" is rejected when assigned.
            Me.columnStatus.MaxLength = 1
            Me.columnCreated_TimeStamp.AllowDBNull = false
            Me.columnCreated_User.AllowDBNull = false
            Me.columnCreated_User.MaxLength = 50
            ' The cancel and execute timestamps and user columns also refuse DBNull. A row
            ' therefore needs values in these fields even before it has been cancelled or
            ' executed.
            Me.columnCancelled_TimeStamp.AllowDBNull = false
            Me.columnCancelled_User.AllowDBNull = false
            Me.columnCancelled_User.MaxLength = 50
            Me.columnExecuted_TimeStamp.AllowDBNull = false
            Me.columnExecuted_User.AllowDBNull = false
            Me.columnExecuted_User.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' NewRow routes through NewRowFromBuilder below, so this cast always meets a
        ''' FoDORDAVIOInstructionTrnHstRow. The row it returns is detached and is not in Rows until
        ''' it is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoDORDAVIOInstructionTrnHstRow() As FoDORDAVIOInstructionTrnHstRow
            Return CType(Me.NewRow,FoDORDAVIOInstructionTrnHstRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a row object, including for NewRow,
        ''' loading and merging. That is how every row in this table comes to be of the typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New FoDORDAVIOInstructionTrnHstRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class this table holds. The typed collection base relies
        ''' on it when it works with the table's rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(FoDORDAVIOInstructionTrnHstRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, so the row has already changed when the typed event fires.
        ''' The base RowChanged event is raised before this typed event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The check reads the event's hidden backing field. When no handler is attached, it
            ' skips building the event arguments altogether.
            If (Not (Me.FoDORDAVIOInstructionTrnHstRowChangedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnHstRowChanged(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is committed. A handler that throws here stops the change, because
        ''' the exception passes back through the base call path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoDORDAVIOInstructionTrnHstRowChangingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnHstRowChanging(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the base delete notification as a typed event. The typed event is raised only
        ''' after the base OnRowDeleted has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoDORDAVIOInstructionTrnHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnHstRowDeleted(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed counterpart of RowDeleting. It is raised after the base handler, but while the
        ''' delete is still in progress.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoDORDAVIOInstructionTrnHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnHstRowDeleting(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted. No
        ''' deleted row is left behind for a later database update to act on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoDORDAVIOInstructionTrnHstRow(ByVal row As FoDORDAVIOInstructionTrnHstRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Serializers call this to get the XML type for the table. It returns a complex type that
        ''' allows any XML Schema content followed by a diffgram element, and it adds the whole
        ''' DataSet schema to xs unless an identical copy is already there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' Creates a fresh DsProGenFo only to read its Namespace and its serializable schema.
            ' This instance is never returned or kept.
            Dim ds As DsProGenFo = New DsProGenFo()
            ' The first wildcard accepts zero to many elements from the XML Schema namespace.
            ' Setting MaxOccurs to Decimal.MaxValue makes it effectively unbounded, and Lax means
            ' the content is validated only where a matching schema is known.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard has MinOccurs of 1, so at least one element from the diffgram
            ' namespace must follow the schema content.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixes the namespace attribute to the DataSet's namespace. A consumer of the schema
            ' can then tell which DataSet the table belongs to.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' Fixes tableTypeName to this table class's name. This lets the schema carry the exact
            ' type to rebuild on the reading side.
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoDORDAVIOInstructionTrnHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is produced before the check below, because both the duplicate
            ' test and the final Add depend on its TargetNamespace.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' A schema for this target namespace may already be present, for example when several
            ' tables of the same DataSet are described into one set. In that case, the stored
            ' copies are compared byte for byte before anything new is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the DataSet schema written once. s2 is reused for each candidate
                ' schema, so only two buffers are used however many schemas are compared.
                Dim s1 As New System.IO.MemoryStream()
                Dim s2 As New System.IO.MemoryStream()
                Try
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Walks every schema already registered under the same target namespace. The
                    ' first copy that matches byte for byte ends the search early.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 before each write stops bytes from a longer earlier
                        ' candidate lingering past the end of a shorter one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be identical, so the byte loop runs
                        ' only when the sizes match. For example, 1200 bytes against 1180 is
                        ' skipped at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first unequal pair. For
                            ' example, with two 100-byte schemas that first differ at byte 40, the
                            ' loop leaves s1.Position at 40, not 100.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte compared equal. The type is
                            ' then returned without adding a duplicate schema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This point is reached when no schema with the target namespace exists yet, or when
            ' none of the existing ones matched byte for byte. The DataSet schema is then
            ' registered and the type returned.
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
        ''' Typed table named FoDORDAVIOInstructionTrn. Its column fields hold instruction, DCI, FX and
        ''' DIS values together with status and audit stamps.
        ''' </summary>
        Private columnqInstructionID As DataColumn
        
        ''' <summary>
        ''' Each column field below is returned unchanged by its matching read-only ...Column
        ''' property. Callers therefore get the DataColumn object itself, with no lookup by name.
        ''' </summary>
        Private columnqRepresentativeID As DataColumn
        
        Private columnTradeDate As DataColumn
        
        Private columnSettleDate As DataColumn
        
        Private columnqTrnCode As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnqCPCode As DataColumn
        
        ''' <summary>
        ''' Unit and Price are the quantity and price fields shared by all instruction kinds. The
        ''' DCI_, FX_ and DIS_ groups that follow hold values specific to each kind.
        ''' </summary>
        Private columnUnit As DataColumn
        
        Private columnPrice As DataColumn
        
        ''' <summary>
        ''' The DCI_ fields hold currency pair, base and alternate currency, tenor, spot and strike
        ''' rate, and yield.
        ''' </summary>
        Private columnDCI_CurrencyPair As DataColumn
        
        Private columnDCI_BaseCurrency As DataColumn
        
        Private columnDCI_AltCurrency As DataColumn
        
        Private columnDCI_Tenor As DataColumn
        
        Private columnDCI_SpotRate As DataColumn
        
        Private columnDCI_StrikeRate As DataColumn
        
        Private columnDCI_Yield As DataColumn
        
        ''' <summary>
        ''' The FX_ fields hold the buy and sell currencies, retail amounts, retail exchange rate,
        ''' settlement currency and currency pair.
        ''' </summary>
        Private columnFX_BuyCur As DataColumn
        
        Private columnFX_SellCur As DataColumn
        
        Private columnFX_BuyRetailAmt As DataColumn
        
        Private columnFX_SellRetailAmt As DataColumn
        
        Private columnFX_ExchgRateRetail As DataColumn
        
        Private columnFX_SettCurrency As DataColumn
        
        Private columnFX_CurrencyPair As DataColumn
        
        ''' <summary>
        ''' The DIS_ fields hold fund manager, market and price limit.
        ''' </summary>
        Private columnDIS_FundManager As DataColumn
        
        Private columnDIS_Market As DataColumn
        
        Private columnDIS_PriceLimit As DataColumn
        
        Private columnPlacedVia As DataColumn
        
        ''' <summary>
        ''' From Status onward, the fields mirror the status, remark and audit columns of the
        ''' history table. Each action records its own timestamp and user.
        ''' </summary>
        Private columnStatus As DataColumn
        
        Private columnRemark As DataColumn
        
        Private columnEmail_Status As DataColumn
        
        Private columnCreated_TimeStamp As DataColumn
        
        Private columnCreated_User As DataColumn
        
        Private columnCancelled_TimeStamp As DataColumn
        
        Private columnCancelled_User As DataColumn
        
        Private columnExecuted_TimeStamp As DataColumn
        
        Private columnExecuted_User As DataColumn
        
        ''' <summary>
        ''' Creates an empty table under a fixed name. Wrapping InitClass in BeginInit and EndInit
        ''' lets column and constraint setup be applied as one initialization step rather than
        ''' change by change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoDORDAVIOInstructionTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without copying its columns or rows.
        ''' It expects a table that belongs to a DataSet, because a detached table has DataSet set
        ''' to Nothing and the comparisons below would throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table overrides
            ' its DataSet's value. Settings the source inherits therefore stay inherited here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names rather than by object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison, so they always match
            ' the source table.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used during deserialization. The base constructor restores the table's state from info.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' InitClass is not called here, so no columns are created a second time. InitVars runs
            ' after the base constructor has restored the table.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Read-only access to the qInstructionID column object. Use it to index rows or build
        ''' expressions without spelling the column name as a string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInstructionIDColumn() As DataColumn
            Get
                Return Me.columnqInstructionID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRepresentativeIDColumn() As DataColumn
            Get
                Return Me.columnqRepresentativeID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As DataColumn
            Get
                Return Me.columnTradeDate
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
        Public ReadOnly Property qTrnCodeColumn() As DataColumn
            Get
                Return Me.columnqTrnCode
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
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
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
        Public ReadOnly Property UnitColumn() As DataColumn
            Get
                Return Me.columnUnit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_CurrencyPairColumn() As DataColumn
            Get
                Return Me.columnDCI_CurrencyPair
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_BaseCurrencyColumn() As DataColumn
            Get
                Return Me.columnDCI_BaseCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_AltCurrencyColumn() As DataColumn
            Get
                Return Me.columnDCI_AltCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_TenorColumn() As DataColumn
            Get
                Return Me.columnDCI_Tenor
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_SpotRateColumn() As DataColumn
            Get
                Return Me.columnDCI_SpotRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_StrikeRateColumn() As DataColumn
            Get
                Return Me.columnDCI_StrikeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_YieldColumn() As DataColumn
            Get
                Return Me.columnDCI_Yield
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_BuyCurColumn() As DataColumn
            Get
                Return Me.columnFX_BuyCur
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_SellCurColumn() As DataColumn
            Get
                Return Me.columnFX_SellCur
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_BuyRetailAmtColumn() As DataColumn
            Get
                Return Me.columnFX_BuyRetailAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_SellRetailAmtColumn() As DataColumn
            Get
                Return Me.columnFX_SellRetailAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_ExchgRateRetailColumn() As DataColumn
            Get
                Return Me.columnFX_ExchgRateRetail
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_SettCurrencyColumn() As DataColumn
            Get
                Return Me.columnFX_SettCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_CurrencyPairColumn() As DataColumn
            Get
                Return Me.columnFX_CurrencyPair
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIS_FundManagerColumn() As DataColumn
            Get
                Return Me.columnDIS_FundManager
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIS_MarketColumn() As DataColumn
            Get
                Return Me.columnDIS_Market
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIS_PriceLimitColumn() As DataColumn
            Get
                Return Me.columnDIS_PriceLimit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PlacedViaColumn() As DataColumn
            Get
                Return Me.columnPlacedVia
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Email_StatusColumn() As DataColumn
            Get
                Return Me.columnEmail_Status
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Created_TimeStampColumn() As DataColumn
            Get
                Return Me.columnCreated_TimeStamp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Created_UserColumn() As DataColumn
            Get
                Return Me.columnCreated_User
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Cancelled_TimeStampColumn() As DataColumn
            Get
                Return Me.columnCancelled_TimeStamp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Cancelled_UserColumn() As DataColumn
            Get
                Return Me.columnCancelled_User
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Executed_TimeStampColumn() As DataColumn
            Get
                Return Me.columnExecuted_TimeStamp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Executed_UserColumn() As DataColumn
            Get
                Return Me.columnExecuted_User
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the current number of rows in Rows, including rows marked Deleted that have not
        ''' been accepted yet. Browsable(False) keeps it out of designer property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows. An index outside 0 to Count minus 1 throws, and the cast
        ''' succeeds because every row in this table is created as the typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOInstructionTrnRow
            Get
                Return CType(Me.Rows(index),FoDORDAVIOInstructionTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The Changing and Changed events let handlers work with the typed row and the
        ''' DataRowAction, without casting the base event arguments.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowChanging As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowChanged As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
        ''' <summary>
        ''' The Deleting and Deleted events mirror the base delete notifications, passing the typed
        ''' row with the action that caused them.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowDeleting As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowDeleted As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
