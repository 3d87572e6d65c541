' Defines the typed instruction history table inside the DsProGenFo dataset and starts the typed
' instruction table beside it. For the history table, InitClass creates every column and its
' rules, and NewRowFromBuilder makes the table produce FoDORDAVIOInstructionTrnHstRow objects. The
' On* overrides pass each base row event on as a typed event after the base handling has run, and
' GetTypedTableSchema gives XML serialization a table type while adding the dataset's schema to
' the shared schema set. For the instruction table, the file declares one private DataColumn field
' per column, three constructors for normal creation, copying and deserialization, read-only
' column accessors, a typed indexer and the typed row events.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenFo
        Inherits System.Data.DataSet
        
        Partial Public Class FoDORDAVIOInstructionTrnHstDataTable
            Inherits System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnHstRow)
            
            ''' <summary>
            ''' Creates each column, appends it to the base column collection, then applies the key
            ''' constraint and the per-column rules. Run on an empty table, the order of Add calls
            ''' is the column ordinal order: HistoryDate is column 0, qInstructionID column 1, and
            ''' so on. Every column uses MappingType.Element, so each value is written as a child
            ''' element rather than an attribute when the table goes to XML.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' HistoryDate is a DateTime column. Like every column below, it is created with no
                ' expression (the Nothing argument), so it holds stored values rather than
                ' computed ones.
                Me.columnHistoryDate = New System.Data.DataColumn("HistoryDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqInstructionID = New System.Data.DataColumn("qInstructionID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInstructionID)
                Me.columnqRepresentativeID = New System.Data.DataColumn("qRepresentativeID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRepresentativeID)
                Me.columnqTrnCode = New System.Data.DataColumn("qTrnCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New System.Data.DataColumn("qProductType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqCPCode = New System.Data.DataColumn("qCPCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' Unit is a Decimal, so it keeps exact base-10 values. The two price columns that
                ' follow are Double, which is binary floating point.
                Me.columnUnit = New System.Data.DataColumn("Unit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnit)
                Me.columnPriceType = New System.Data.DataColumn("PriceType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceType)
                ' PriceMax and PriceMin sit side by side as Double columns. This table holds a
                ' price range per instruction, where the instruction table later in this file has
                ' a single Price column.
                Me.columnPriceMax = New System.Data.DataColumn("PriceMax", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceMax)
                Me.columnPriceMin = New System.Data.DataColumn("PriceMin", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceMin)
                Me.columnRemark = New System.Data.DataColumn("Remark", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemark)
                ' ExpiryDate is a DateTime. The AllowDBNull rules below make it required on every
                ' row.
                Me.columnExpiryDate = New System.Data.DataColumn("ExpiryDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpiryDate)
                Me.columnEmail_Status = New System.Data.DataColumn("Email_Status", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail_Status)
                Me.columnStatus = New System.Data.DataColumn("Status", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnCreated_TimeStamp = New System.Data.DataColumn("Created_TimeStamp", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_TimeStamp)
                Me.columnCreated_User = New System.Data.DataColumn("Created_User", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_User)
                Me.columnCancelled_TimeStamp = New System.Data.DataColumn("Cancelled_TimeStamp", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_TimeStamp)
                Me.columnCancelled_User = New System.Data.DataColumn("Cancelled_User", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_User)
                Me.columnExecuted_TimeStamp = New System.Data.DataColumn("Executed_TimeStamp", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_TimeStamp)
                Me.columnExecuted_User = New System.Data.DataColumn("Executed_User", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_User)
                ' The final true argument of UniqueConstraint marks the constraint as the primary
                ' key, so qInstructionID becomes the table's key. Adding a second row whose
                ' qInstructionID equals that of an existing row, for example two rows with the
                ' same 19-character ID, raises a constraint exception.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqInstructionID}, true))
                ' Every column in this table is set to refuse DBNull, and no DefaultValue is set
                ' here. A row from NewFoDORDAVIOInstructionTrnHstRow therefore starts with DBNull
                ' in each column, and every column must be assigned before the row is added, or
                ' the add fails with a no-null exception.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqInstructionID.AllowDBNull = false
                ' Sets Unique on the same column that the primary-key constraint already covers.
                ' Both express the same one-row-per-instruction-ID rule.
                Me.columnqInstructionID.Unique = true
                ' MaxLength limits string values to that many characters. Assigning a 20-character
                ' string to qInstructionID is rejected with an exception, not truncated. The same
                ' rule applies to every MaxLength below, for example 4 for qTrnCode and 3 for
                ' qProductType.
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
                ' Status accepts one character at most, so a status is a single-character code. A
                ' two-character value such as "AB" is rejected.
                Me.columnStatus.MaxLength = 1
                Me.columnCreated_TimeStamp.AllowDBNull = false
                Me.columnCreated_User.AllowDBNull = false
                Me.columnCreated_User.MaxLength = 50
                ' The cancelled and executed timestamp and user columns are also required. A
                ' history row needs values in all four before it can be added, whether or not the
                ' instruction was ever cancelled or executed.
                Me.columnCancelled_TimeStamp.AllowDBNull = false
                Me.columnCancelled_User.AllowDBNull = false
                Me.columnCancelled_User.MaxLength = 50
                Me.columnExecuted_TimeStamp.AllowDBNull = false
                Me.columnExecuted_User.AllowDBNull = false
                Me.columnExecuted_User.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a new detached row of the typed class. It is not yet in Rows, and it must be
            ''' filled (see the AllowDBNull rules) and then added before it takes part in the key
            ''' constraint or in events.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoDORDAVIOInstructionTrnHstRow() As FoDORDAVIOInstructionTrnHstRow
                ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
                ' succeeds.
                Return CType(Me.NewRow,FoDORDAVIOInstructionTrnHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Returning the typed row class here is what lets the CType in
                ' NewFoDORDAVIOInstructionTrnHstRow and the event overrides succeed.
                Return New FoDORDAVIOInstructionTrnHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable. The base uses it when it needs
            ''' the row type itself, for example when it creates arrays of rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FoDORDAVIOInstructionTrnHstRow)
            End Function
            
            ''' <summary>
            ''' Forwards the base RowChanged notification as the typed
            ''' FoDORDAVIOInstructionTrnHstRowChanged event. Its args carry the row already cast and
            ''' the same DataRowAction, for example Add or Change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers of the untyped RowChanged event see the
                ' change before handlers of the typed event do.
                MyBase.OnRowChanged(e)
                ' VB creates a hidden delegate field named after the event with an "Event" suffix.
                ' The field is Nothing when no handler is attached, so the typed args object and
                ' the cast are only made when someone is listening.
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowChanged(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged, but for the notification that fires before a row
                ' change is applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowChanging(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Same pattern for the notification raised once a row has been deleted. The row
                ' passed in is the deleted row itself.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowDeleted(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Same pattern for the notification raised just before a row is deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowDeleting(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright, instead of marking it Deleted as
            ''' DataRow.Delete does. No pending deletion stays in the table to be written back
            ''' later, but the deleting and deleted events above still fire.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOInstructionTrnHstRow(ByVal row As FoDORDAVIOInstructionTrnHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that stands for this table and makes sure the dataset's
            ''' own schema is present in xs. The returned type has one sequence of two wildcards and
            ''' two fixed attributes that name the dataset namespace and this table's type name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The complex type and its sequence are built fresh on every call, so callers
                ' never share one instance.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' Creates a whole DsProGenFo instance only to read its Namespace and its
                ' serializable schema. Every call therefore pays the cost of building the full
                ' dataset.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The first wildcard allows zero or more elements (MinOccurs 0, MaxOccurs
                ' Decimal.MaxValue, meaning unbounded) from the XML Schema namespace. Lax
                ' processing validates them only where a declaration is known, so the inline
                ' schema can travel with the data.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the DataSet diffgram
                ' namespace and has no MaxOccurs set. With lax processing, a diffgram body is
                ' accepted even where no declaration is available.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The namespace attribute is fixed to the dataset's Namespace, so the generated
                ' type is tied to this dataset's namespace.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' tableTypeName is fixed to this class's name, which identifies which typed table
                ' the schema stands for.
                attribute2.FixedValue = "FoDORDAVIOInstructionTrnHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's schema is the one that has to end up in xs. The code below only
                ' adds it when no schema under the same target namespace passes the byte
                ' comparison.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs has nothing under this target namespace, the comparison block is skipped
                ' and the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized dataset schema. s2 is reused for each candidate
                    ' schema from xs, and both are closed in Finally, including on the early
                    ' Return.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once, before the loop, and then compared
                        ' against each candidate in turn.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate is written, so bytes
                            ' from the previous schema never mix in.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only candidates whose serialized length equals s1's are compared
                            ' byte by byte. For example, a 5000-byte candidate against a 4800-byte
                            ' s1 is skipped without reading either stream.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the end of
                                ' s1 or at the first pair that differs. AndAlso ensures s2 is not
                                ' read once s1 is exhausted. If bytes 0 to 9 match and byte 10
                                ' differs, the loop exits with s1.Position at 11.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the type is
                                ' returned without adding dsSchema. Otherwise the loop moves on to
                                ' the next schema under the same namespace.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Nothing checks guard Close, although both streams were created
                        ' before the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or no candidate matched, so the
                ' dataset schema is added to the shared set.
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
            ''' Each private field holds one column of the instruction table and is handed out
            ''' unchanged by the matching Column property. A field that has not been assigned makes
            ''' its property return Nothing.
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
            
            ''' <summary>
            ''' The instruction table has a single Price column, where the history table has
            ''' PriceMax and PriceMin. It also adds trade and settlement dates and the DCI_, FX_ and
            ''' DIS_ groups of columns, which the history table lacks.
            ''' </summary>
            Private columnPrice As System.Data.DataColumn
            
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The public constructor fixes the table name at "FoDORDAVIOInstructionTrn". Code that
                ' looks the table up by name depends on that string.
                MyBase.New
                Me.TableName = "FoDORDAVIOInstructionTrn"
                ' InitClass runs between BeginInit and EndInit, so the table completes its
                ' initialization only after all columns and constraints are in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a table that copies the table-level settings of another table. It adds no
            ''' columns and calls neither InitClass nor InitVars, so right after it every column
            ''' field is still Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                ' The source table must belong to a DataSet. table.DataSet is read without a
                ' Nothing check on the next lines, so a standalone table fails there with a null
                ' reference.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' differs from its own dataset. A table that simply follows its dataset's setting
                ' leaves the new table following the default as well.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture names. A source table at "fr-FR"
                ' inside a dataset at "en-US" has its Locale copied, while "en-US" in both is left
                ' alone.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison against the
                ' dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Constructor used when the table is deserialized. The base constructor rebuilds the
            ''' table from info, and InitVars runs afterwards, with no InitClass or
            ''' BeginInit/EndInit on this path.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns its private field directly. Code can use these to reach
            ''' a column without spelling its name as a string, for example in expressions or sort
            ''' keys.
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
            ''' Browsable(false) keeps this property out of designer property grids. The value is
            ''' the live row count, which includes rows whose state is Deleted but not yet accepted.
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
            ''' Indexes the typed rows by position. An index outside 0 to Count - 1 fails in
            ''' Rows(index) before the cast, and the cast fails if the stored row is not a
            ''' FoDORDAVIOInstructionTrnRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOInstructionTrnRow
                Get
                    Return CType(Me.Rows(index),FoDORDAVIOInstructionTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These are the typed counterparts of the base row events. Their handlers receive
            ''' FoDORDAVIOInstructionTrnRow instances rather than plain DataRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowChanging As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row has changed, with the typed row and the action that caused it.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowChanged As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowDeleting As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row has been deleted. Reading its columns then normally needs the
            ''' original row version, because the current version is gone.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowDeleted As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
