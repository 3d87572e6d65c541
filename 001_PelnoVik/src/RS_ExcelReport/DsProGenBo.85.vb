' Defines part of a strongly typed ADO.NET DataSet: the table class sp_EodPriceCheckUTFDataTable
' and the start of sp_ClientViewTransDataTable. The first table builds four fixed columns in
' InitClass, keeps typed references to them in fields, and InitVars re-binds those fields by
' column name after cloning or deserialization. Row add, remove and change notifications go
' through the base DataTable, and the overridden On* hooks forward each notification as a typed
' event after the base handling. GetTypedTableSchema describes the table to XML serialization and
' registers the owning DataSet's schema in the caller's schema set, skipping registration when an
' identical schema is already there. The second table copies selected settings from an existing
' table and exposes one column accessor per stored column field.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_EodPriceCheckUTFDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodPriceCheckUTFRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base DataTable has processed the deletion
            ''' request, so handlers see the row before it is marked deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckUTFRowDeleting As sp_EodPriceCheckUTFRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is marked deleted; handlers still receive the
            ''' row object through the event args.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckUTFRowDeleted As sp_EodPriceCheckUTFRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that already exists; the row should come from this table's NewRow or
            ''' Newsp_EodPriceCheckUTFRow, because DataRowCollection.Add throws when the row belongs
            ''' to another table or is already in a collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodPriceCheckUTFRow(ByVal row As sp_EodPriceCheckUTFRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and attaches a row in one call: NewRow gives a detached typed row, the values
            ''' are placed through ItemArray, and Rows.Add runs constraint checks and the change
            ''' events before the row is returned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodPriceCheckUTFRow(ByVal qStockCode As String, ByVal EQTSource As Short, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckUTFRow
                Dim rowsp_EodPriceCheckUTFRow As sp_EodPriceCheckUTFRow = CType(Me.NewRow,sp_EodPriceCheckUTFRow)
                ' Array positions must match the column order created in InitClass (qStockCode,
                ' EQTSource, PassFlag, Message); reordering either side would put values into the
                ' wrong columns or fail type conversion, for example a message string landing in
                ' the Short column.
                Dim columnValuesArray() As Object = New Object() {qStockCode, EQTSource, PassFlag, Message}
                ' ItemArray converts each element to its column type; a Nothing element becomes
                ' the column default, which for qStockCode is rejected by its AllowDBNull rule
                ' when the row is added.
                rowsp_EodPriceCheckUTFRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodPriceCheckUTFRow)
                Return rowsp_EodPriceCheckUTFRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance obtained from CreateInstance;
            ''' InitVars then looks the columns up again so the clone's typed column fields refer to
            ''' its own DataColumn objects rather than this table's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_EodPriceCheckUTFDataTable = CType(MyBase.Clone,sp_EodPriceCheckUTFDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base DataTable create empty tables of this typed class, such as during
            ''' Clone or Copy, instead of a plain DataTable that the cast in Clone would reject.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_EodPriceCheckUTFDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the typed column fields to columns that already exist in the collection, found
            ''' by name; a name that is absent leaves the matching field Nothing because the
            ''' DataColumnCollection name indexer returns Nothing for unknown names.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnEQTSource = MyBase.Columns("EQTSource")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
            End Sub
            
            ''' <summary>
            ''' Creates the schema from scratch for a new table; the order of the Columns.Add calls
            ''' fixes each column's ordinal, which the ItemArray-based add overload relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element of the row in
                ' XML.
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnEQTSource = New Global.System.Data.DataColumn("EQTSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQTSource)
                Me.columnPassFlag = New Global.System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New Global.System.Data.DataColumn("Message", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                ' qStockCode is required and limited to 50 characters, PassFlag and Message are
                ' marked read-only, and Message is limited to 130 characters; adding a row with a
                ' null stock code raises a NoNullAllowedException from Rows.Add.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            ''' <summary>
            ''' Returns a detached row carrying the column defaults; it is not in the table until
            ''' passed to Addsp_EodPriceCheckUTFRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodPriceCheckUTFRow() As sp_EodPriceCheckUTFRow
                Return CType(Me.NewRow,sp_EodPriceCheckUTFRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this factory, which is why every CType(NewRow,
            ''' sp_EodPriceCheckUTFRow) elsewhere in the class succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_EodPriceCheckUTFRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base typed-table machinery which row class this table produces.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_EodPriceCheckUTFRow)
            End Function
            
            ''' <summary>
            ''' Each change hook calls the base first so the standard DataTable RowChanged event
            ''' fires, then raises the typed event; the explicit handler check skips building the
            ''' event args when nobody is subscribed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_EodPriceCheckUTFRowChangedEvent) Is Nothing) Then
                    ' The cast is valid because NewRowFromBuilder makes every row in this table a
                    ' sp_EodPriceCheckUTFRow; e.Action carries through unchanged, for example Add
                    ' or Change.
                    RaiseEvent sp_EodPriceCheckUTFRowChanged(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row,sp_EodPriceCheckUTFRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is committed to the row; an exception thrown by a handler of
            ''' the base RowChanging event stops the change before the typed event is raised.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodPriceCheckUTFRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckUTFRowChanging(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row,sp_EodPriceCheckUTFRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been marked deleted; the base call comes first so the standard
            ''' RowDeleted subscribers are notified before the typed subscribers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodPriceCheckUTFRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckUTFRowDeleted(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row,sp_EodPriceCheckUTFRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row is marked deleted, giving typed subscribers a last view of the
            ''' current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodPriceCheckUTFRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckUTFRowDeleting(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row,sp_EodPriceCheckUTFRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' DataRowCollection.Remove deletes the row and accepts the change, so the row leaves
            ''' the table entirely rather than staying as a Deleted row that a later update could
            ''' send to the database.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodPriceCheckUTFRow(ByVal row As sp_EodPriceCheckUTFRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for XML serialization: returns a complex type whose content is a
            ''' sequence of wildcard elements, and makes sure the owning DataSet's full schema is
            ''' present in the supplied schema set so the wildcards can be resolved.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace for the fixed attribute and
                ' the serializable schema that is compared against and added to xs.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First wildcard: zero or more elements from the XML Schema namespace, validated
                ' only where a definition is available (Lax), which allows an inline schema ahead
                ' of the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: exactly one element from the DataSet diffgram namespace, since
                ' MaxOccurs keeps its default of 1; Lax processing again avoids a hard failure
                ' when no definition is known.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two attributes with fixed values identify the DataSet namespace and the table
                ' class name, so a reader can tell which typed table the content belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodPriceCheckUTFDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas under the same target namespace can collide; if none is registered
                ' there, the method skips straight to adding the DataSet schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once, and each registered schema in
                        ' that namespace is written to s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from an earlier, longer
                            ' candidate from being left at the end of the stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ cannot be identical, so the
                            ' byte comparison runs only for equal lengths.
                            If (s1.Length = s2.Length) Then
                                ' Both positions are rewound because the preceding Write calls
                                ' left each stream positioned at its end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Compares byte by byte until a mismatch or the end of s1; for two
                                ' 10-byte streams that match, s1.Position reaches 10 and equals
                                ' the length, while a mismatch on the fourth byte stops with
                                ' Position at 4 after both reads.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the
                                ' identical schema is already registered and the type is returned
                                ' without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop and any exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema in the namespace matched byte for byte, or
                ' when the namespace had none, so the DataSet schema is added before the type is
                ' returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_ClientViewTransDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_ClientViewTransRow)
            
            ''' <summary>
            ''' Sets the table name first, then runs InitClass between BeginInit and EndInit so the
            ''' column setup is treated as one initialization block for the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_ClientViewTrans"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying columns or rows;
            ''' table.DataSet must be set, since every comparison reads it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value; when they are equal, the new table keeps the
                ' setting it inherits from whichever DataSet it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two CultureInfo objects for the
                ' same culture count as equal and are not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they have no
                ' DataSet-level value to inherit from.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization path: the base constructor rebuilds the columns and rows from the
            ''' serialized data, and InitVars is then required to point the typed column fields at
            ''' those rebuilt columns, since InitClass is not run here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns the stored DataColumn field, letting callers reference
            ''' a column object directly instead of by its string name; the accessors that follow
            ''' use the same pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CumUnitsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCumUnits
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the field as stored; if the column was never bound, the accessor returns
            ''' Nothing rather than raising an error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fTranRefPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfTranRefPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VATColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnVAT
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCGrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReleaseControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReleaseControl
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RecalcTranColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRecalcTran
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServiceFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnServiceFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentRefColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentRef
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qVoucherIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqVoucherID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPFrCharAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUPFrCharAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPFrCharRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUPFrCharRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qfundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqfundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            ''' <summary>
            ''' Shares its column name with qStockCode in sp_EodPriceCheckUTFDataTable, but each
            ''' table owns separate DataColumn objects, so a column from one table cannot index rows
            ''' of the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEvtDeclareIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEvtDeclareID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            ''' <summary>
            ''' Final accessor in the class; a column added to this table would need its own field,
            ''' accessor and binding by name to behave like the others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OriCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOriCode
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
