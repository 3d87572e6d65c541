' Gives the DsProUTFFo DataSet part of two strongly typed tables. aaUTFCorporateEventDataTable's
' column list, primary key and value limits are built in its InitClass, and
' paaUTFCorporateEventSelectStatusDataTable's column fields, constructors and accessors appear
' here. Rows reach callers as typed objects: NewRowFromBuilder creates them and the accessors cast
' the base rows back. Base DataTable row events are passed on as typed events only after the base
' handlers run, and only when a typed handler is attached. For XML serialization,
' GetTypedTableSchema describes a table as a wildcard sequence and adds the DataSet's schema to
' the caller's schema set unless a matching copy is already there.
Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaUTFCorporateEventDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaUTFCorporateEventRow)
            
            ''' <summary>
            ''' Creates the table's 26 columns, then applies the key and the limits. Every column
            ''' gets AllowDBNull False and none gets a DefaultValue. A row from
            ''' NewaaUTFCorporateEventRow therefore starts with DBNull in every column, and each one
            ''' must be assigned before the row is added to Rows, or the add fails with a
            ''' NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order listed, and that order fixes their ordinals:
                ' qUTFDeclareID is 0 and Price is 25. Code that reads row values by index depends
                ' on this order, so a column inserted in the middle shifts every later index.
                ' MappingType.Element makes each value a child element in XML output.
                Me.columnqUTFDeclareID = New Global.System.Data.DataColumn("qUTFDeclareID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFDeclareID)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                ' qTranMethod, RatioType, RoundOption and RoundDecPoint are Short, so their values
                ' must fit in -32768 to 32767. Assigning a larger number fails the type
                ' conversion.
                Me.columnqTranMethod = New Global.System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranMethod)
                Me.columnDeclareDate = New Global.System.Data.DataColumn("DeclareDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDeclareDate)
                Me.columnExecuteDate = New Global.System.Data.DataColumn("ExecuteDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuteDate)
                Me.columnRatioType = New Global.System.Data.DataColumn("RatioType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatioType)
                ' The unit and ratio columns use Decimal for exact base-10 arithmetic, while Price
                ' further down is a Double.
                Me.columnOldUnit1 = New Global.System.Data.DataColumn("OldUnit1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOldUnit1)
                Me.columnOldUnit2 = New Global.System.Data.DataColumn("OldUnit2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOldUnit2)
                Me.columnNewBonusUnit = New Global.System.Data.DataColumn("NewBonusUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewBonusUnit)
                Me.columnNewTotalUnit = New Global.System.Data.DataColumn("NewTotalUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewTotalUnit)
                Me.columnRatio = New Global.System.Data.DataColumn("Ratio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                ' Uploaded is a String column whose MaxLength, set below, is one character.
                Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploaded)
                Me.columnRoundOption = New Global.System.Data.DataColumn("RoundOption", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundOption)
                Me.columnRoundDecPoint = New Global.System.Data.DataColumn("RoundDecPoint", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundDecPoint)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnErrDesc = New Global.System.Data.DataColumn("ErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrDesc)
                ' TBasis and CloseCycle are Integer, wider than the Short columns above.
                Me.columnTBasis = New Global.System.Data.DataColumn("TBasis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBasis)
                Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnSettleCurr = New Global.System.Data.DataColumn("SettleCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleCurr)
                Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                ' The final True makes this unique constraint the table's primary key. Rows.Find
                ' then looks rows up by qUTFDeclareID, and adding a second row with an ID already
                ' present fails with a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUTFDeclareID}, true))
                ' AllowDBNull False and Unique True restate what the primary-key constraint above
                ' already enforces on this column.
                Me.columnqUTFDeclareID.AllowDBNull = false
                Me.columnqUTFDeclareID.Unique = true
                ' MaxLength limits only String columns, and assigning a longer value throws an
                ' ArgumentException. A 21-character ID is rejected here, as is "ABC" in the
                ' two-character qTrnCode below.
                Me.columnqUTFDeclareID.MaxLength = 20
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqTranMethod.AllowDBNull = false
                Me.columnDeclareDate.AllowDBNull = false
                Me.columnExecuteDate.AllowDBNull = false
                Me.columnRatioType.AllowDBNull = false
                Me.columnOldUnit1.AllowDBNull = false
                Me.columnOldUnit2.AllowDBNull = false
                Me.columnNewBonusUnit.AllowDBNull = false
                Me.columnNewTotalUnit.AllowDBNull = false
                Me.columnRatio.AllowDBNull = false
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Remarks has no practical length limit but is
                ' still non-null. An empty string satisfies the column where DBNull does not; the
                ' same holds for ErrDesc below.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnUploaded.AllowDBNull = false
                ' With a limit of one character, "A" is accepted and "AB" throws.
                Me.columnUploaded.MaxLength = 1
                Me.columnRoundOption.AllowDBNull = false
                Me.columnRoundDecPoint.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnErrDesc.AllowDBNull = false
                Me.columnErrDesc.MaxLength = 2147483647
                Me.columnTBasis.AllowDBNull = false
                Me.columnCloseCycle.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnSettleDate.AllowDBNull = false
                Me.columnSettleCurr.AllowDBNull = false
                ' SettleCurr, like qProductType above, accepts at most three characters.
                Me.columnSettleCurr.MaxLength = 3
                Me.columnPrice.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' NewRow calls the overridden NewRowFromBuilder, so the cast always succeeds. The row
            ''' comes back detached: it is not in Rows until the caller adds it, and its non-null
            ''' columns must be filled before that add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaUTFCorporateEventRow() As aaUTFCorporateEventRow
                Return CType(Me.NewRow,aaUTFCorporateEventRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a new row object, both for NewRow
            ''' and while loading data. That is why rows in this table are aaUTFCorporateEventRow
            ''' instances, and why the casts of e.Row in the event overrides below hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaUTFCorporateEventRow(builder)
            End Function
            
            ''' <summary>
            ''' Returning the typed row class lets the base table create arrays of this row type
            ''' rather than of plain DataRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaUTFCorporateEventRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so ordinary RowChanged subscribers are notified before
            ''' typed ones. The test on the hidden event field skips building the typed event args
            ''' when no typed handler is attached. e.Action tells handlers whether the row was
            ''' added, changed, committed and so on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaUTFCorporateEventRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaUTFCorporateEventRowChanged(Me, New aaUTFCorporateEventRowChangeEvent(CType(e.Row,aaUTFCorporateEventRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' RowChanging fires before the change is applied to the row. An exception thrown by a
            ''' typed handler here propagates out of the edit, and the change is not applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaUTFCorporateEventRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaUTFCorporateEventRowChanging(Me, New aaUTFCorporateEventRowChangeEvent(CType(e.Row,aaUTFCorporateEventRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time Deleted fires, the row's state is Deleted, so reading current column
            ''' values from the passed row throws a DeletedRowInaccessibleException. Only original
            ''' values remain readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaUTFCorporateEventRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaUTFCorporateEventRowDeleted(Me, New aaUTFCorporateEventRowChangeEvent(CType(e.Row,aaUTFCorporateEventRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleting fires before the row is marked, so handlers can still read its current
            ''' values here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaUTFCorporateEventRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaUTFCorporateEventRowDeleting(Me, New aaUTFCorporateEventRowChangeEvent(CType(e.Row,aaUTFCorporateEventRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once rather than marking it
            ''' Deleted. A later data adapter update therefore finds no deleted row to send for it,
            ''' whereas row.Delete would keep the row as Deleted until changes are accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaUTFCorporateEventRow(ByVal row As aaUTFCorporateEventRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Matches the shape an XmlSchemaProviderAttribute method takes: it receives the schema
            ''' set being built, adds any schema it needs to it and returns the complex type for the
            ''' table. The type is a sequence of two wildcards plus two fixed attributes, one naming
            ''' the DataSet namespace and one naming the table class, so a reader can map the XML
            ''' back to this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This fresh DsProUTFFo is created only to read its Namespace and its serializable
                ' schema; it holds no rows.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' The first wildcard admits zero or more elements from the XML Schema namespace
                ' with lax validation. Decimal.MaxValue as MaxOccurs stands for unbounded.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the DataSet diffgram
                ' namespace. MaxOccurs is left at its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' FixedValue pins each attribute to one value: the DataSet's namespace, and the
                ' literal class name below. Renaming the table class does not update that string
                ' literal.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaUTFCorporateEventDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' If the set already holds schemas with this target namespace, they are compared
                ' with this DataSet's schema before anything is added.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds this DataSet's schema and is written once. s2 is reused for each
                    ' candidate schema in the loop.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' xs.Schemas(namespace) yields every schema in the set with that target
                        ' namespace, and each one is tried in turn until one counts as a match.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so bytes from the previous candidate cannot
                            ' remain behind a shorter write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte reads for schemas of
                            ' different sizes. A 1200-byte s1 against a 1180-byte candidate goes
                            ' straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream in step and stops at the end of
                                ' s1 or at the first unequal pair. The body is empty because the
                                ' reads happen inside the condition. AndAlso checks the position
                                ' first, so no read is attempted once s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The type is returned
                                ' without adding the schema again, and the Finally block still
                                ' runs and closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit: the early
                        ' Return, falling out of the loop, or an exception thrown while writing a
                        ' schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set had no schema for this namespace, or when no candidate
                ' counted as a match. The DataSet's schema is added so the set contains it
                ' alongside the returned type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaUTFCorporateEventSelectStatusDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaUTFCorporateEventSelectStatusRow)
            
            ''' <summary>
            ''' One DataColumn field per column of this table, read by the ...Column properties
            ''' below. A field is Nothing until it is assigned, and its property returns Nothing
            ''' until then.
            ''' </summary>
            Private columnDECLAREID As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnTrnDesc As Global.System.Data.DataColumn
            
            Private columnDeclareDate As Global.System.Data.DataColumn
            
            Private columnExecuteDate As Global.System.Data.DataColumn
            
            Private columnTBasis As Global.System.Data.DataColumn
            
            Private columnRatio As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnMSTCOUNT As Global.System.Data.DataColumn
            
            Private columnTRNCOUNT As Global.System.Data.DataColumn
            
            Private columnDECSTATUS As Global.System.Data.DataColumn
            
            Private columnSELECTDATE As Global.System.Data.DataColumn
            
            Private columnRoundOption As Global.System.Data.DataColumn
            
            Private columnRoundDecPoint As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnSettleCurr As Global.System.Data.DataColumn
            
            Private columnPrice As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TableName is set before setup. BeginInit and EndInit bracket InitClass, so the table
            ''' stays in its initialization state until all of InitClass has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "paaUTFCorporateEventSelectStatus"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds this table from the settings of an existing table; no columns or rows are
            ''' copied. table.DataSet is dereferenced, so a table not held in a DataSet causes a
            ''' NullReferenceException. CaseSensitive, Locale and Namespace are copied only when
            ''' they differ from that DataSet's own values, leaving equal ones to follow whichever
            ''' DataSet later holds this table. For example, a case-sensitive table in a
            ''' case-insensitive DataSet makes this table case-sensitive, while matching values
            ''' leave it untouched.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text, so two separate CultureInfo objects
                ' that both give "en-US" count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized. The base constructor restores the table from
            ''' info, then InitVars runs, because this constructor assigns none of the column fields
            ''' itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties let callers refer to a column for filters, bindings or value
            ''' access through the DataColumn object rather than by its name string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DECLAREIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDECLAREID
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
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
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
            Public ReadOnly Property TrnDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrnDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DeclareDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDeclareDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExecuteDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExecuteDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTBasis
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatio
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
            Public ReadOnly Property MSTCOUNTColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMSTCOUNT
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRNCOUNTColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTRNCOUNT
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DECSTATUSColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDECSTATUS
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SELECTDATEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSELECTDATE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RoundOptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRoundOption
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RoundDecPointColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRoundDecPoint
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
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
            Public ReadOnly Property SettleCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides this from designer property grids. The value mirrors
            ''' Rows.Count, so it includes rows marked Deleted whose changes are not yet accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' This default property allows table(i) syntax. index must lie in 0 to Count - 1 or an
            ''' IndexOutOfRangeException is thrown, and the row returned may be a Deleted one whose
            ''' current values cannot be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaUTFCorporateEventSelectStatusRow
                Get
                    Return CType(Me.Rows(index),paaUTFCorporateEventSelectStatusRow)
                End Get
            End Property
            
            ''' <summary>
            ''' In Visual Basic, each Event declaration also creates a hidden field named after the
            ''' event with the suffix Event. That field is what the OnRow... overrides above test
            ''' for Nothing before raising a typed event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaUTFCorporateEventSelectStatusRowChanging As paaUTFCorporateEventSelectStatusRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaUTFCorporateEventSelectStatusRowChanged As paaUTFCorporateEventSelectStatusRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
