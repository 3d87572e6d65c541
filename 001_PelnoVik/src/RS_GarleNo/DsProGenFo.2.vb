' Defines part of the DsProGenFo DataSet: two nested typed tables, one holding instruction history
' rows and one holding instruction rows, each with typed column accessors, typed row creation and
' typed change events. For the history table, InitClass builds the column set and its rules. Row
' creation passes through NewRowFromBuilder, so the casts in the typed indexer, events and helpers
' succeed. The base table's change hooks are overridden to re-raise each change as a typed event.
' GetTypedTableSchema supplies the XML schema type used when a table is serialized on its own, and
' registers the dataset schema in the caller's schema set unless an identical copy is already
' there. The instruction table's constructors set the table name and carry settings over from an
' existing table; its properties expose the column objects, the row count and an indexed row.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenFo
        Inherits System.Data.DataSet
        
        Partial Public Class FoDORDAVIOInstructionTrnHstDataTable
            Inherits System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnHstRow)
            
            ''' <summary>
            ''' Builds every column of the history table in a fixed order and then applies its
            ''' rules. Column ordinals, and so the positions in a row's ItemArray, follow the order
            ''' of the Columns.Add calls, so reordering them changes what index-based code reads.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' HistoryDate is the first column added, so it has ordinal 0; qInstructionID has
                ' ordinal 1, and so on down the list.
                Me.columnHistoryDate = New System.Data.DataColumn("HistoryDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqInstructionID = New System.Data.DataColumn("qInstructionID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInstructionID)
                Me.columnqRepresentativeID = New System.Data.DataColumn("qRepresentativeID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRepresentativeID)
                Me.columnqTrnCode = New System.Data.DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New System.Data.DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqCPCode = New System.Data.DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' Unit is stored as Decimal, while PriceMax and PriceMin below are Double, so the
                ' quantity and the price bounds come back from a row as different numeric types.
                Me.columnUnit = New System.Data.DataColumn("Unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnit)
                Me.columnPriceType = New System.Data.DataColumn("PriceType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceType)
                Me.columnPriceMax = New System.Data.DataColumn("PriceMax", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceMax)
                Me.columnPriceMin = New System.Data.DataColumn("PriceMin", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceMin)
                Me.columnRemark = New System.Data.DataColumn("Remark", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemark)
                Me.columnExpiryDate = New System.Data.DataColumn("ExpiryDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpiryDate)
                Me.columnEmail_Status = New System.Data.DataColumn("Email_Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail_Status)
                Me.columnStatus = New System.Data.DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnCreated_TimeStamp = New System.Data.DataColumn("Created_TimeStamp", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_TimeStamp)
                Me.columnCreated_User = New System.Data.DataColumn("Created_User", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_User)
                Me.columnCancelled_TimeStamp = New System.Data.DataColumn("Cancelled_TimeStamp", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_TimeStamp)
                Me.columnCancelled_User = New System.Data.DataColumn("Cancelled_User", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_User)
                Me.columnExecuted_TimeStamp = New System.Data.DataColumn("Executed_TimeStamp", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_TimeStamp)
                Me.columnExecuted_User = New System.Data.DataColumn("Executed_User", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_User)
                ' The last argument marks this unique constraint as the primary key, so
                ' qInstructionID becomes the table's PrimaryKey and Rows.Find can look rows up by
                ' it. Adding a second row whose qInstructionID matches an existing row throws a
                ' ConstraintException.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqInstructionID}, true))
                ' Every column in this table is set to reject DBNull. A row from
                ' NewFoDORDAVIOInstructionTrnHstRow starts with DBNull in each column that has no
                ' default, so a caller must assign all of them before adding the row. For example,
                ' a row with only HistoryDate and qInstructionID filled in fails on Rows.Add,
                ' because qRepresentativeID is still DBNull.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqInstructionID.AllowDBNull = false
                Me.columnqInstructionID.Unique = true
                ' MaxLength caps string length, and assigning a longer string throws an
                ' ArgumentException. Here a qInstructionID of 20 characters is refused, while one
                ' of 19 is accepted.
                Me.columnqInstructionID.MaxLength = 19
                Me.columnqRepresentativeID.AllowDBNull = false
                Me.columnqRepresentativeID.MaxLength = 25
                Me.columnqTrnCode.AllowDBNull = false
                ' The transaction code may hold at most 4 characters, so "ABCD" fits and "ABCDE"
                ' is refused when assigned.
                Me.columnqTrnCode.MaxLength = 4
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                ' The product type may hold at most 3 characters.
                Me.columnqProductType.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                ' Unit, PriceMax and PriceMin are numeric, so they get no MaxLength and are
                ' limited only by being non-null.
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
                ' A MaxLength of 1 means Status holds a single character at most, or an empty
                ' string.
                Me.columnStatus.MaxLength = 1
                Me.columnCreated_TimeStamp.AllowDBNull = false
                Me.columnCreated_User.AllowDBNull = false
                Me.columnCreated_User.MaxLength = 50
                ' Like the other columns, the cancellation and execution timestamps and users must
                ' be filled in before a row can be added.
                Me.columnCancelled_TimeStamp.AllowDBNull = false
                Me.columnCancelled_User.AllowDBNull = false
                Me.columnCancelled_User.MaxLength = 50
                Me.columnExecuted_TimeStamp.AllowDBNull = false
                Me.columnExecuted_User.AllowDBNull = false
                Me.columnExecuted_User.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Creates a detached row with this table's schema. The row does not belong to the
            ''' table's Rows until it is added, so it is not counted or found by key before then.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoDORDAVIOInstructionTrnHstRow() As FoDORDAVIOInstructionTrnHstRow
                ' NewRow goes through NewRowFromBuilder below, so the returned DataRow is already
                ' a FoDORDAVIOInstructionTrnHstRow and the cast cannot fail.
                Return CType(Me.NewRow,FoDORDAVIOInstructionTrnHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Every row this table creates comes from here, whether through NewRow, a load or
                ' a merge. The casts to FoDORDAVIOInstructionTrnHstRow in the methods below rely on
                ' that.
                Return New FoDORDAVIOInstructionTrnHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class to use when it builds row arrays, for
            ''' example for Select results. Those arrays can then be cast to arrays of
            ''' FoDORDAVIOInstructionTrnHstRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FoDORDAVIOInstructionTrnHstRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change has been committed to the table. It first lets the base
            ''' raise the untyped RowChanged event and then raises the typed event with the same
            ''' action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event always
                ' run before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' The check on the hidden event field skips building the event-args object when no
                ' typed handler is attached. RaiseEvent alone would already do nothing in that
                ' case.
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowChanged(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied. A handler that throws here, either on the untyped
            ''' or the typed event, stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowChanging(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time the Deleted events fire, the row is in the Deleted state. A handler
            ''' reading its current values through the typed row gets a
            ''' DeletedRowInaccessibleException and must read the Original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowDeleted(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The Deleting events fire while the row is still readable, so this is where a handler
            ''' can inspect its values before they become inaccessible.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowDeleting(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove acts like Delete followed by AcceptChanges. The row leaves the
            ''' collection at once and no pending delete is kept, so a later adapter update sends
            ''' nothing for it. Use Delete when the removal must reach the database. Passing a row
            ''' that is not in this table throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOInstructionTrnHstRow(ByVal row As FoDORDAVIOInstructionTrnHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns the XML schema type that describes this table when it is serialized on its
            ''' own. It also adds the dataset schema to the caller's set xs, unless a byte-for-byte
            ''' identical schema for the same target namespace is already present. Both paths return
            ''' the same type object, so the outcome for xs is the only thing that differs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The type consists of a sequence of two wildcards plus two fixed attributes. The
                ' wildcards allow the schema and the diffgram content written by DataSet XML
                ' serialization.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                ' A fresh DsProGenFo instance is built only to read its Namespace and its
                ' serializable schema. Each call pays for constructing a whole dataset.
                Dim ds As DsProGenFo = New DsProGenFo
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the XmlSchema object model expresses an unbounded
                ' maximum, so any number of elements from the XML Schema namespace may appear,
                ' including none.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one element from
                ' the diffgram namespace.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' The fixed namespace attribute carries the dataset's namespace, and tableTypeName
                ' carries this table class's name, so a reader of the schema can tell which typed
                ' table the content belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoDORDAVIOInstructionTrnHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for the dataset's target namespace, each one is
                ' compared with the dataset schema before anything is added. This keeps the same
                ' schema from being added twice when several tables or calls share one schema set.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each candidate is then
                        ' written into s2 so the two can be compared as raw bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is truncated before each
                            ' write. Otherwise bytes from the previous candidate would remain and
                            ' throw off the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot be identical, so the byte walk
                            ' runs only on equal lengths. For example, 1180 bytes against 1200
                            ' bytes moves straight on to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first pair of bytes
                                ' that differ, or at the end of s1. Reaching the end of s1 is
                                ' treated as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' A matching schema is already in xs, so the method returns
                                    ' without adding. The Finally block still closes both streams
                                    ' on this early return.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on every exit path, including the early Return
                        ' above and any exception thrown while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when xs has no schema for the namespace, or when none of the
                ' schemas it has matched byte for byte.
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
            Inherits System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnRow)
            
            ''' <summary>
            ''' Each private column field is returned by the matching Column property below. It
            ''' stays Nothing until the table's initialization code stores a column in it.
            ''' </summary>
            Private columnqInstructionID As System.Data.DataColumn
            
            Private columnqRepresentativeID As System.Data.DataColumn
            
            Private columnTradeDate As System.Data.DataColumn
            
            Private columnSettleDate As System.Data.DataColumn
            
            Private columnqTrnCode As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnqProductType As System.Data.DataColumn
            
            Private columnqCPCode As System.Data.DataColumn
            
            Private columnUnit As System.Data.DataColumn
            
            Private columnPrice As System.Data.DataColumn
            
            ''' <summary>
            ''' Fields prefixed DCI_, FX_ and DIS_ are columns of the same table as the shared
            ''' instruction fields. Each row therefore carries all of them at once, whichever
            ''' product the row describes.
            ''' </summary>
            Private columnDCI_CurrencyPair As System.Data.DataColumn
            
            Private columnDCI_BaseCurrency As System.Data.DataColumn
            
            Private columnDCI_AltCurrency As System.Data.DataColumn
            
            Private columnDCI_Tenor As System.Data.DataColumn
            
            Private columnDCI_SpotRate As System.Data.DataColumn
            
            Private columnDCI_StrikeRate As System.Data.DataColumn
            
            Private columnDCI_Yield As System.Data.DataColumn
            
            Private columnFX_BuyCur As System.Data.DataColumn
            
            Private columnFX_SellCur As System.Data.DataColumn
            
            Private columnFX_BuyRetailAmt As System.Data.DataColumn
            
            Private columnFX_SellRetailAmt As System.Data.DataColumn
            
            Private columnFX_ExchgRateRetail As System.Data.DataColumn
            
            Private columnFX_SettCurrency As System.Data.DataColumn
            
            Private columnFX_CurrencyPair As System.Data.DataColumn
            
            Private columnDIS_FundManager As System.Data.DataColumn
            
            Private columnDIS_Market As System.Data.DataColumn
            
            Private columnDIS_PriceLimit As System.Data.DataColumn
            
            Private columnPlacedVia As System.Data.DataColumn
            
            Private columnStatus As System.Data.DataColumn
            
            Private columnRemark As System.Data.DataColumn
            
            Private columnEmail_Status As System.Data.DataColumn
            
            Private columnCreated_TimeStamp As System.Data.DataColumn
            
            Private columnCreated_User As System.Data.DataColumn
            
            Private columnCancelled_TimeStamp As System.Data.DataColumn
            
            Private columnCancelled_User As System.Data.DataColumn
            
            Private columnExecuted_TimeStamp As System.Data.DataColumn
            
            Private columnExecuted_User As System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty instruction table. The table name is set first, then InitClass runs
            ''' between BeginInit and EndInit, so the base table treats the column setup as
            ''' initialization and finishes it in EndInit.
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
            ''' Creates a table that copies settings from an existing table. It reads table.DataSet,
            ''' so the source table must belong to a DataSet; a detached source throws a
            ''' NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Where the source simply inherits, this table
                ' keeps inheriting too. For example, a source with CaseSensitive True inside a
                ' DataSet with False copies True, while False inside False copies nothing.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, that is by culture name, so two
                ' CultureInfo objects for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, without checking against the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized. The base constructor restores the table from
            ''' info, and then only InitVars runs, not the BeginInit, InitClass and EndInit sequence
            ''' of the public constructor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the stored column object, so callers can index rows,
            ''' sort or build expressions by column instead of by name string. A renamed column then
            ''' surfaces as a compile error rather than a runtime lookup failure.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInstructionIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqInstructionID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRepresentativeIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqRepresentativeID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnit
                End Get
            End Property
            
            ''' <summary>
            ''' PriceColumn is a single price column, unlike the maximum and minimum price columns
            ''' of the history table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DCI_CurrencyPairColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDCI_CurrencyPair
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DCI_BaseCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDCI_BaseCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DCI_AltCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDCI_AltCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DCI_TenorColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDCI_Tenor
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DCI_SpotRateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDCI_SpotRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DCI_StrikeRateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDCI_StrikeRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DCI_YieldColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDCI_Yield
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FX_BuyCurColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFX_BuyCur
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FX_SellCurColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFX_SellCur
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FX_BuyRetailAmtColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFX_BuyRetailAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FX_SellRetailAmtColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFX_SellRetailAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FX_ExchgRateRetailColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFX_ExchgRateRetail
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FX_SettCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFX_SettCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FX_CurrencyPairColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFX_CurrencyPair
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DIS_FundManagerColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDIS_FundManager
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DIS_MarketColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDIS_Market
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DIS_PriceLimitColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDIS_PriceLimit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PlacedViaColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPlacedVia
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarkColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRemark
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Email_StatusColumn() As System.Data.DataColumn
                Get
                    Return Me.columnEmail_Status
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_TimeStampColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCreated_TimeStamp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_UserColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCreated_User
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Cancelled_TimeStampColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCancelled_TimeStamp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Cancelled_UserColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCancelled_User
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Executed_TimeStampColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExecuted_TimeStamp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Executed_UserColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExecuted_User
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) keeps Count out of designer property grids. The value is
            ''' Rows.Count, which still includes rows in the Deleted state until AcceptChanges
            ''' removes them.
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
            ''' Returns the row at the given position in Rows, cast to the typed row. An index below
            ''' 0, or equal to or above Count, throws from the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOInstructionTrnRow
                Get
                    ' The cast succeeds when every row in Rows is a FoDORDAVIOInstructionTrnRow.
                    Return CType(Me.Rows(index),FoDORDAVIOInstructionTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the table's RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted events. Handlers receive the row already typed as
            ''' FoDORDAVIOInstructionTrnRow, together with the change action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowChanging As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowChanged As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' As with the history table, handlers of the Deleting event can still read the row's
            ''' values. Handlers of the Deleted event find the row already marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowDeleting As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowDeleted As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
