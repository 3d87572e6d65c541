' Defines part of two nested table classes of the DsProGenFo DataSet.
' FoDORDAVIOInstructionTrnHstDataTable builds a fixed set of non-null columns keyed by
' qInstructionID, makes sure every row it creates is its own typed row, and passes the table's row
' events on as typed events. Its shared GetTypedTableSchema method supplies the XML schema type
' for the table and adds the DataSet schema to the caller's set when no matching schema is there
' yet. FoDORDAVIOInstructionTrnDataTable holds one DataColumn field per column. Its constructors
' set up a new table, copy settings from an existing one, or restore one from serialized data, and
' typed properties expose the columns, the row count and rows by position. Option Strict Off lets
' the file compile implicit narrowing and late-bound conversions, which would otherwise be compile
' errors.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class FoDORDAVIOInstructionTrnHstDataTable
            Inherits TypedTableBase(Of FoDORDAVIOInstructionTrnHstRow)
            
            ''' <summary>
            ''' Creates the history table's 22 columns, then its key and column rules. Columns get
            ''' their ordinals in the order they are added, so HistoryDate is 0 and Executed_User is
            ''' 21, and anything that reads ItemArray or loads values by position relies on this
            ''' order. The method adds columns with fixed names, so it must run only once per table:
            ''' a second call would try to add a column named HistoryDate again and the
            ''' DataColumnCollection would throw DuplicateNameException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element of the row
                ' when the table is written as XML, not as an attribute.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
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
                ' Unit is stored as Decimal, but PriceMax and PriceMin below are Double, so any
                ' arithmetic that mixes them converts one type to the other. Option Strict Off
                ' lets such conversions happen implicitly.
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
                Me.columnExpiryDate = New DataColumn("ExpiryDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpiryDate)
                Me.columnEmail_Status = New DataColumn("Email_Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail_Status)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnCreated_TimeStamp = New DataColumn("Created_TimeStamp", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_TimeStamp)
                Me.columnCreated_User = New DataColumn("Created_User", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_User)
                Me.columnCancelled_TimeStamp = New DataColumn("Cancelled_TimeStamp", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_TimeStamp)
                Me.columnCancelled_User = New DataColumn("Cancelled_User", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_User)
                Me.columnExecuted_TimeStamp = New DataColumn("Executed_TimeStamp", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_TimeStamp)
                Me.columnExecuted_User = New DataColumn("Executed_User", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_User)
                ' The last argument True makes this constraint the table's primary key on
                ' qInstructionID. Rows.Find can then look rows up by that value, and adding a
                ' second row with an ID already in the table raises ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqInstructionID}, true))
                ' Every column in this table is set to reject DBNull, the cancel and execute
                ' stamps and users included. A row must have a value in all 22 columns before it
                ' can be added, or NoNullAllowedException is raised.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqInstructionID.AllowDBNull = false
                ' Unique is already implied by Constraint1 on the same column. Setting it here
                ' does not add a second constraint, because the table finds the existing one.
                Me.columnqInstructionID.Unique = true
                ' MaxLength applies only to the String columns; the DateTime, Decimal and Double
                ' columns get none. Assigning a longer string raises ArgumentException. For
                ' example, a 20-character value in qInstructionID fails against the limit of 19.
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
                ' Status holds at most one character, so a status code must fit in a single
                ' character. A two-character value is rejected when it is assigned.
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
            
            ''' <summary>
            ''' Returns a new row that has this table's columns but is not yet in the table. The
            ''' caller fills the non-null columns and then adds it through Rows.Add; until then,
            ''' constraints and row events do not apply to it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoDORDAVIOInstructionTrnHstRow() As FoDORDAVIOInstructionTrnHstRow
                ' NewRow asks NewRowFromBuilder for the row, so the result is always a
                ' FoDORDAVIOInstructionTrnHstRow and this cast cannot fail.
                Return CType(Me.NewRow,FoDORDAVIOInstructionTrnHstRow)
            End Function
            
            ''' <summary>
            ''' The table calls this whenever it builds a row, so every row it holds is a
            ''' FoDORDAVIOInstructionTrnHstRow. The casts in the event overrides below rely on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FoDORDAVIOInstructionTrnHstRow(builder)
            End Function
            
            ''' <summary>
            ''' The base DataTable uses this type when it creates arrays of rows, for example the
            ''' arrays that Select returns, so those arrays hold the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FoDORDAVIOInstructionTrnHstRow)
            End Function
            
            ''' <summary>
            ''' Raises the typed RowChanged event after a row change has been applied, with the
            ''' typed row and the DataRowAction, such as Add, Change or Commit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the plain DataTable.RowChanged event
                ' run before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' FoDORDAVIOInstructionTrnHstRowChangedEvent is the hidden field that Visual Basic
                ' keeps for the event's handlers. It is Nothing while no handler is attached.
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowChangedEvent) Is Nothing) Then
                    ' Each raise builds new event arguments. The cast on e.Row is valid because
                    ' this table only creates FoDORDAVIOInstructionTrnHstRow instances.
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowChanged(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied. An exception thrown by a handler of either the base
            ''' event or the typed event propagates out of the operation that made the change, so
            ''' that operation does not complete.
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
            ''' Raised after Delete has marked a row. At that point the row's current values are
            ''' gone, so a handler that reads a column without asking for DataRowVersion.Original
            ''' gets DeletedRowInaccessibleException.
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
            ''' Raised before a row is marked deleted, while its current values can still be read.
            ''' This is the last chance for a handler to look at them.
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
            ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted.
            ''' No deletion is recorded that a later update could send to a database. A row that
            ''' does not belong to this table causes ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOInstructionTrnHstRow(ByVal row As FoDORDAVIOInstructionTrnHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Used as an XML schema provider. Builds a complex type whose content is a sequence of
            ''' two wildcards: the first allows zero or more elements from the XML Schema namespace,
            ''' and the second requires at least one element from the diffgram namespace. Two fixed
            ''' attributes name the DataSet namespace and this table type. As a side effect, it adds
            ''' the whole DataSet schema to xs unless the loop below finds a matching schema already
            ''' in the set under the same target namespace.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType ()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence ()
                ' A temporary DsProGenFo instance is created only to read its Namespace and its
                ' serializable schema. No data from it is used.
                Dim ds As DsProGenFo = New DsProGenFo ()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny ()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' XmlSchemaParticle represents an unbounded maxOccurs with Decimal.MaxValue, so
                ' any number of schema elements may come first.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny ()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with no MaxOccurs set means this wildcard must occur exactly once,
                ' since the default maximum is 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute ()
                attribute1.Name = "namespace"
                ' FixedValue means a document may only carry this exact namespace value in the
                ' attribute, which ties the type to this DataSet's namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute ()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoDORDAVIOInstructionTrnHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema the DataSet would write for itself is what gets compared against xs
                ' and, if no match is found, added to it.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' xs.Contains by target namespace only tells whether some schema with that
                ' namespace exists. The byte comparison below then decides whether one of those
                ' schemas is the same as this DataSet's schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream ()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream ()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and reused for every
                        ' candidate. Each candidate is serialized into s2.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so leftover bytes
                            ' from a longer earlier schema cannot affect the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte lengths are skipped without a byte-by-byte
                            ' read. Both streams are rewound only when the lengths agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams one byte at a time in step and stops at the
                                ' end of s1 or at the first read where the bytes differ. For
                                ' example, with two 3-byte streams that differ at the first byte,
                                ' s1.Position is 1 when the loop ends, which is not equal to 3, so
                                ' the loop moves on to the next candidate.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the loop has read through to the end of s1, the schema
                                ' counts as already present. The type is returned without adding
                                ' dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    ' Returning from inside the Try still runs the Finally block,
                                    ' so both memory streams are closed on this path as well.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Nothing checks never fail here, because both streams are created
                        ' before the Try. Closing them in Finally also covers an exception raised
                        ' by Write or by the enumerator.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the target namespace or when no candidate
                ' matched. The DataSet schema is then added, so the caller's set can resolve the
                ' type returned below.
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
            ''' Each column field is returned by its matching ...Column property below. A field
            ''' holds Nothing until a setup step assigns it a DataColumn, so reading a property
            ''' before then returns Nothing.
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
            
            ''' <summary>
            ''' The DCI_, FX_ and DIS_ fields form groups that share a name prefix. Apart from the
            ''' name, nothing in the code links the fields within a group to each other.
            ''' </summary>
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
            
            ''' <summary>
            ''' Creates an empty table named FoDORDAVIOInstructionTrn. BeginInit and EndInit around
            ''' InitClass hold back constraint and expression setup until all columns exist, so the
            ''' order in which columns are defined inside InitClass does not matter for that setup.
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
            ''' Copies table-level settings from an existing table but adds no columns itself.
            ''' table.DataSet must not be Nothing, because each comparison reads a DataSet property
            ''' and would raise NullReferenceException otherwise.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when it differs from the owning DataSet's setting. When
                ' the two agree, this table keeps its default and goes on following the DataSet it
                ' is later added to.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, such as "en-US" against "en-US". When the
                ' names are equal, the comparison is false and the locale is not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whatever the DataSet's values
                ' are.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when a serialized table is restored. The base constructor rebuilds the table
            ''' from info first, and only then does InitVars run, so anything it reads from the
            ''' table already exists.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each ...Column property returns its column object, so callers can index rows, write
            ''' filters or look up ordinals through the column instead of by a string name.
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
            
            ''' <summary>
            ''' Like every column accessor here, this one returns the field as it stands and adds no
            ''' check of its own. It returns Nothing if the field was never assigned.
            ''' </summary>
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
            ''' Same value as Rows.Count, which includes rows marked Deleted that have not yet been
            ''' accepted. Browsable(False) hides the property from design-time property grids.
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
            ''' Default property, so table(i) returns the i-th row, counting from zero, already cast
            ''' to the typed row class. An index below 0 or not below Count raises
            ''' IndexOutOfRangeException. On an empty table, every index raises it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOInstructionTrnRow
                Get
                    ' The cast holds for rows this table created itself. Rows(index) can also
                    ' return a row that is marked Deleted.
                    Return CType(Me.Rows(index),FoDORDAVIOInstructionTrnRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
