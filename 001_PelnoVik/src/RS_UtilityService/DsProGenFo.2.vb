' Defines the columns and behaviour of two strongly typed tables nested in the DsProGenFo dataset:
' an instruction history table and an instruction table. For the history table, InitClass builds
' each column with its type, nullability and length limit and makes qInstructionID the primary
' key, while InitVars rebinds the same column fields by name when the columns already exist. Its
' row overrides make each row a typed row and raise the base row events again in typed form.
' GetTypedTableSchema supplies an XML schema and adds the dataset schema to a schema set unless a
' byte-identical copy is already there. For the instruction table, the constructors choose between
' fresh setup (BeginInit, InitClass, EndInit) and deserialization followed by InitVars, and the
' column accessors return the private column fields those steps fill.
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_UtilityService
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoDORDAVIOInstructionTrnHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnHstRow)
        
        ''' <summary>
        ''' Rebinds each typed column field to a column that already exists in the base Columns
        ''' collection, looking it up by name instead of creating it. It is the counterpart of
        ''' InitClass for tables whose columns were built some other way, such as from serialized
        ''' state. A DataColumnCollection lookup by a name that is not present returns Nothing, so
        ''' each string here must match, character for character, the name InitClass gives the
        ''' column. A mismatch leaves the field Nothing, and the matching Column property then
        ''' returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The order of these lookups does not matter, because each field is found by name
            ' rather than by position.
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
        
        ''' <summary>
        ''' Creates the 22 columns of the history table, adds them to the base collection, and then
        ''' sets the key constraint, nullability and string length limits. Columns get their ordinal
        ''' positions from the order of the Add calls, so HistoryDate is column 0 and Executed_User
        ''' is column 21. Reordering these pairs changes positional access through the row indexer
        ''' and the column order written to XML. Constraints and limits are set after all columns
        ''' are added because they refer to the column objects created here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is built with a CLR type and MappingType.Element, so when the dataset is
            ' written as XML each value becomes a child element of the row, not an attribute. Date
            ' columns hold DateTime values.
            Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqInstructionID = New Global.System.Data.DataColumn("qInstructionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInstructionID)
            Me.columnqRepresentativeID = New Global.System.Data.DataColumn("qRepresentativeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRepresentativeID)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            ' Unit is Decimal, while PriceMax and PriceMin below are Double, so a value moved
            ' between these columns changes numeric type and needs a conversion.
            Me.columnUnit = New Global.System.Data.DataColumn("Unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit)
            Me.columnPriceType = New Global.System.Data.DataColumn("PriceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceType)
            Me.columnPriceMax = New Global.System.Data.DataColumn("PriceMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceMax)
            Me.columnPriceMin = New Global.System.Data.DataColumn("PriceMin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceMin)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnExpiryDate = New Global.System.Data.DataColumn("ExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryDate)
            Me.columnEmail_Status = New Global.System.Data.DataColumn("Email_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Status)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnCreated_TimeStamp = New Global.System.Data.DataColumn("Created_TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_TimeStamp)
            Me.columnCreated_User = New Global.System.Data.DataColumn("Created_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_User)
            Me.columnCancelled_TimeStamp = New Global.System.Data.DataColumn("Cancelled_TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelled_TimeStamp)
            Me.columnCancelled_User = New Global.System.Data.DataColumn("Cancelled_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelled_User)
            Me.columnExecuted_TimeStamp = New Global.System.Data.DataColumn("Executed_TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuted_TimeStamp)
            Me.columnExecuted_User = New Global.System.Data.DataColumn("Executed_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuted_User)
            ' The final True argument marks this unique constraint as the primary key. That makes
            ' qInstructionID the table's PrimaryKey, so Rows.Find can look rows up by it, and
            ' adding a second row with an instruction ID already in the table throws a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqInstructionID}, true))
            ' Every column of this table is set to AllowDBNull = False. The default value of each
            ' column is DBNull, so a row added with any column left unset is rejected with a
            ' NoNullAllowedException.
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqInstructionID.AllowDBNull = false
            ' Marks the column itself as unique, which matches the primary key constraint added
            ' just above.
            Me.columnqInstructionID.Unique = true
            ' A DataColumn enforces MaxLength when a value is assigned. For example, a
            ' 20-character instruction ID is refused with an exception, while a 19-character one
            ' is stored.
            Me.columnqInstructionID.MaxLength = 19
            Me.columnqRepresentativeID.AllowDBNull = false
            Me.columnqRepresentativeID.MaxLength = 25
            Me.columnqTrnCode.AllowDBNull = false
            ' qTrnCode allows at most 4 characters and qProductType, below, at most 3, so longer
            ' codes fail on assignment.
            Me.columnqTrnCode.MaxLength = 4
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            ' Unit, PriceMax and PriceMin get no MaxLength because that limit applies only to
            ' string columns. For these numeric columns, nullability is the only rule.
            Me.columnUnit.AllowDBNull = false
            Me.columnPriceType.AllowDBNull = false
            Me.columnPriceType.MaxLength = 25
            Me.columnPriceMax.AllowDBNull = false
            Me.columnPriceMin.AllowDBNull = false
            ' Remark is also required. An empty string satisfies AllowDBNull = False, because only
            ' DBNull is refused.
            Me.columnRemark.AllowDBNull = false
            Me.columnRemark.MaxLength = 150
            Me.columnExpiryDate.AllowDBNull = false
            Me.columnEmail_Status.AllowDBNull = false
            Me.columnEmail_Status.MaxLength = 150
            Me.columnStatus.AllowDBNull = false
            ' Status is limited to a single character, so a status longer than one character
            ' cannot be stored in this column.
            Me.columnStatus.MaxLength = 1
            Me.columnCreated_TimeStamp.AllowDBNull = false
            Me.columnCreated_User.AllowDBNull = false
            Me.columnCreated_User.MaxLength = 50
            ' The Cancelled and Executed timestamp and user columns are required, like the Created
            ' ones. A row added with any of them still at DBNull is refused, regardless of what
            ' the other columns hold.
            Me.columnCancelled_TimeStamp.AllowDBNull = false
            Me.columnCancelled_User.AllowDBNull = false
            Me.columnCancelled_User.MaxLength = 50
            Me.columnExecuted_TimeStamp.AllowDBNull = false
            Me.columnExecuted_User.AllowDBNull = false
            Me.columnExecuted_User.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a new, detached row of the typed class. NewRow goes through NewRowFromBuilder
        ''' below, which is why this cast succeeds. The row is not part of the table until it is
        ''' passed to Rows.Add, and that Add is where the null, length and key rules above are
        ''' checked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoDORDAVIOInstructionTrnHstRow() As FoDORDAVIOInstructionTrnHstRow
            Return CType(Me.NewRow,FoDORDAVIOInstructionTrnHstRow)
        End Function
        
        ''' <summary>
        ''' The DataTable calls this factory whenever it needs a new row object, both for NewRow and
        ''' when rows are loaded or merged in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override makes every row of the table a FoDORDAVIOInstructionTrnHstRow. The casts in
            ' the event overrides below rely on it.
            Return New FoDORDAVIOInstructionTrnHstRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it wherever it needs the
        ''' row type instead of an instance, for example when creating arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoDORDAVIOInstructionTrnHstRow)
        End Function
        
        ''' <summary>
        ''' Lets the base class raise the untyped RowChanged event first, then raises the typed
        ''' event with the same row and action. Handlers of the untyped event therefore run before
        ''' handlers of the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden field named with the Event suffix holds the delegate list for the event.
            ' Checking it for Nothing skips building the event-args object when no one is
            ' listening.
            If (Not (Me.FoDORDAVIOInstructionTrnHstRowChangedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnHstRowChanged(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, for the change that is about to happen. An exception
        ''' thrown by a handler here propagates out of the base change call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoDORDAVIOInstructionTrnHstRowChangingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnHstRowChanging(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row has been marked deleted. A handler can still receive the row, but
        ''' reading its current column values throws DeletedRowInaccessibleException, so handlers
        ''' must read the Original version instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoDORDAVIOInstructionTrnHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnHstRowDeleted(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete takes effect, while the row's current values are still
        ''' readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoDORDAVIOInstructionTrnHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnHstRowDeleting(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright. Unlike DataRow.Delete, which leaves the
        ''' row in the Deleted state until AcceptChanges, Remove leaves no deleted row behind, so a
        ''' later data-adapter update has nothing to send as a deletion for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoDORDAVIOInstructionTrnHstRow(ByVal row As FoDORDAVIOInstructionTrnHstRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema for this table type when it is serialized with XmlSerializer. It
        ''' returns a complex type made of an open sequence plus two fixed attributes. As a side
        ''' effect, it makes sure the dataset's full schema is present in the schema set xs, reusing
        ''' an existing copy when one with identical serialized bytes is found.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its Namespace and its serializable
            ' schema. None of its data is used.
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' from zero up, since a MaxOccurs of Decimal.MaxValue acts as unbounded. This lets an
            ' inline schema appear. Lax processing validates those elements only where a schema
            ' for them is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard accepts the diffgram element. With MinOccurs 1 and MaxOccurs
            ' left at its default of 1, exactly one such element is expected after the schema
            ' elements.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute values record the dataset namespace and the table type name in the
            ' schema, so a consumer of the schema can tell which typed table it describes.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoDORDAVIOInstructionTrnHstDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence becomes the content model of the type only after both wildcards are
            ' added, so the order of the two Items.Add calls is the element order the schema
            ' requires.
            type.Particle = sequence
            ' The dataset's own schema, whose target namespace decides below whether xs may
            ' already hold a copy of it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas in the same target namespace can be duplicates, so the byte comparison
            ' runs only when xs already contains that namespace. Otherwise the schema is added
            ' directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1. Each candidate in xs is then
                    ' written into s2 and compared with it byte by byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated first. Without
                        ' this, an earlier candidate's bytes would remain after a shorter one and
                        ' distort the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ cannot be identical, so the byte
                        ' loop runs only when the lengths match. Both streams are then rewound,
                        ' because writing left them positioned at the end.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances through both streams one byte at a time and stops at the
                            ' end of s1 or at the first pair of unequal bytes. For two equal
                            ' 500-byte streams the loop ends with s1 at position 500. A difference
                            ' near the start stops it well short of that.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Having reached the end of s1 means the candidate matched. The type
                            ' is returned without adding a second copy of the schema to xs, and
                            ' the Finally block still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit from the Try, including the early Return above, so both
                    ' memory streams are closed whether or not a match was found.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema in this namespace or none of its schemas matched byte
            ' for byte. The dataset schema is then added so the returned type's context is
            ' available to the schema set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoDORDAVIOInstructionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnRow)
        
        ''' <summary>
        ''' The private column fields of the instruction table. Each is read by the matching Column
        ''' property below and stays Nothing until the table's column setup or InitVars assigns it.
        ''' </summary>
        Private columnqInstructionID As Global.System.Data.DataColumn
        
        Private columnqRepresentativeID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TradeDate and SettleDate sit between the representative ID and the transaction code in
        ''' declaration order. Declaration order here has no effect on column positions, which come
        ''' from the order in which columns are added to the table.
        ''' </summary>
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnUnit As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The DCI_, FX_ and DIS_ prefixed fields below each form a group of columns that sits
        ''' alongside the shared instruction columns in the same table row.
        ''' </summary>
        Private columnDCI_CurrencyPair As Global.System.Data.DataColumn
        
        Private columnDCI_BaseCurrency As Global.System.Data.DataColumn
        
        Private columnDCI_AltCurrency As Global.System.Data.DataColumn
        
        Private columnDCI_Tenor As Global.System.Data.DataColumn
        
        Private columnDCI_SpotRate As Global.System.Data.DataColumn
        
        Private columnDCI_StrikeRate As Global.System.Data.DataColumn
        
        Private columnDCI_Yield As Global.System.Data.DataColumn
        
        Private columnFX_BuyCur As Global.System.Data.DataColumn
        
        Private columnFX_SellCur As Global.System.Data.DataColumn
        
        Private columnFX_BuyRetailAmt As Global.System.Data.DataColumn
        
        Private columnFX_SellRetailAmt As Global.System.Data.DataColumn
        
        Private columnFX_ExchgRateRetail As Global.System.Data.DataColumn
        
        Private columnFX_SettCurrency As Global.System.Data.DataColumn
        
        Private columnFX_CurrencyPair As Global.System.Data.DataColumn
        
        Private columnDIS_FundManager As Global.System.Data.DataColumn
        
        Private columnDIS_Market As Global.System.Data.DataColumn
        
        Private columnDIS_PriceLimit As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' PlacedVia, Status, Remark and Email_Status follow the prefixed groups. Status and Remark
        ''' share their names with columns of the history table, but each table owns separate
        ''' DataColumn objects.
        ''' </summary>
        Private columnPlacedVia As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnEmail_Status As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Created, Cancelled and Executed pairs each hold a timestamp column and a user
        ''' column, the same set the history table carries.
        ''' </summary>
        Private columnCreated_TimeStamp As Global.System.Data.DataColumn
        
        Private columnCreated_User As Global.System.Data.DataColumn
        
        Private columnCancelled_TimeStamp As Global.System.Data.DataColumn
        
        Private columnCancelled_User As Global.System.Data.DataColumn
        
        Private columnExecuted_TimeStamp As Global.System.Data.DataColumn
        
        Private columnExecuted_User As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty instruction table. TableName is set before setup so the columns and
        ''' constraints are created under that name. BeginInit and EndInit bracket InitClass so the
        ''' table's initialization is completed as one step at EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoDORDAVIOInstructionTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without creating any columns and
        ''' without calling InitVars, so the column fields stay Nothing after this constructor. The
        ''' source table must belong to a dataset, because table.DataSet is dereferenced and a table
        ''' without one would cause a NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ' dataset's values. Settings that simply follow the dataset are therefore left to
            ' follow this table's own dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two cultures with the same name, such
            ' as two instances of en-US, count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever their values, unlike the three
            ' settings above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized. The base constructor restores the columns from the
        ''' serialized data, and InitVars then points the typed column fields at those columns by
        ''' name. InitClass must not run here, because it would add a second set of columns with the
        ''' same names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the table's DataColumn object, for use in row indexers,
        ''' Select and sort expressions, or binding. It returns Nothing if the table was built with
        ''' the Friend constructor, whose path assigns no column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInstructionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqInstructionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRepresentativeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqRepresentativeID
            End Get
        End Property
        
        ''' <summary>
        ''' TradeDateColumn and SettleDateColumn return the fields declared above and add no checks
        ''' of their own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeDate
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
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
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
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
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
        Public ReadOnly Property UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit
            End Get
        End Property
        
        ''' <summary>
        ''' PriceColumn returns a single Price column. The history table instead carries a PriceMax
        ''' and PriceMin pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        ''' <summary>
        ''' The DCI_ accessors that follow return each prefixed column the same way. Changing a
        ''' column's name only in the setup code would leave InitVars and these properties pointing
        ''' at different columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_CurrencyPairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCI_CurrencyPair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_BaseCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCI_BaseCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_AltCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCI_AltCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_TenorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCI_Tenor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_SpotRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCI_SpotRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_StrikeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCI_StrikeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_YieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCI_Yield
            End Get
        End Property
        
        ''' <summary>
        ''' The FX_ accessors repeat the same read-only pattern for the FX_ prefixed columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_BuyCurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_BuyCur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_SellCurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_SellCur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_BuyRetailAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_BuyRetailAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_SellRetailAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_SellRetailAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_ExchgRateRetailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_ExchgRateRetail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_SettCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_SettCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_CurrencyPairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_CurrencyPair
            End Get
        End Property
        
        ''' <summary>
        ''' The DIS_ accessors likewise return their columns unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIS_FundManagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIS_FundManager
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIS_MarketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIS_Market
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIS_PriceLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIS_PriceLimit
            End Get
        End Property
        
        ''' <summary>
        ''' PlacedViaColumn and StatusColumn return shared columns that sit outside the prefixed
        ''' groups.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PlacedViaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlacedVia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Email_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_Status
            End Get
        End Property
        
        ''' <summary>
        ''' Created_TimeStampColumn and Created_UserColumn expose the creation pair. Their Cancelled
        ''' and Executed counterparts follow the same pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Created_TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated_TimeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Created_UserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated_User
            End Get
        End Property
        
        ''' <summary>
        ''' Cancelled_TimeStampColumn is the last accessor in this part of the class. It returns the
        ''' field as stored, even while that field is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Cancelled_TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancelled_TimeStamp
            End Get
        End Property
        
        ''' <summary>
        ''' These are typed forms of the base row events for the instruction table. Each handler
        ''' receives the row as a FoDORDAVIOInstructionTrnRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowChanging As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
        ''' <summary>
        ''' The after-change counterpart of RowChanging, using the same handler type. A handler sees
        ''' the row with the change already applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowChanged As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
        ''' <summary>
        ''' The typed counterpart of the base RowDeleting event. At that point the row's current
        ''' values are still readable.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowDeleting As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
        ''' <summary>
        ''' The typed counterpart of the base RowDeleted event. By then the row is marked deleted,
        ''' so a handler must read its Original values, because reading its current values throws.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowDeleted As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
