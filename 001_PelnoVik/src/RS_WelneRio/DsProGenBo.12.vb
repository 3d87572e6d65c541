' Defines typed DataTable classes nested in the DsProGenBo DataSet, which give named, typed access
' to columns and rows instead of string lookups. sp_AccMovementDtlDataTable holds ten columns,
' which InitClass creates in a fixed order that Addsp_AccMovementDtlRow and ItemArray rely on. The
' private column fields are the state shared by the column accessors, InitClass and InitVars.
' InitClass fills them when a table is built, and InitVars must refill them by name after cloning
' or deserialization. Row events from the base DataTable are relayed as typed events, and
' GetTypedTableSchema makes the dataset schema available for XML serialization.
' pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable follows the same construction pattern.
Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_AccMovementDtlDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_AccMovementDtlRow)
            
            ''' <summary>
            ''' Returns the cached column object set by InitClass or InitVars, so callers can read
            ''' values or build expressions without looking the column up by name each time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountDRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmountDR
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountCRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmountCR
                End Get
            End Property
            
            ''' <summary>
            ''' Typed as Double in InitClass, like AmountDR and AmountCR; reading it through a row
            ''' gives a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SumDBCRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSumDBCR
                End Get
            End Property
            
            ''' <summary>
            ''' InitClass marks this column ReadOnly, so callers should treat Description as a value
            ''' to read rather than one to edit on existing rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count; Browsable(false) only hides it from designer property
            ''' grids.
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
            ''' Casts the untyped DataRow to the typed row; an index outside 0 to Count-1 fails
            ''' inside Rows before the cast is reached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_AccMovementDtlRow
                Get
                    Return CType(Me.Rows(index),sp_AccMovementDtlRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row that already exists, normally one made by Newsp_AccMovementDtlRow on this
            ''' same table; DataRowCollection.Add refuses a row that already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_AccMovementDtlRow(ByVal row As sp_AccMovementDtlRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_AccMovementDtlRow(ByVal GLCode As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal TrnDate As Date, ByVal TranID As String, ByVal FundCode As String, ByVal AmountDR As Double, ByVal AmountCR As Double, ByVal SumDBCR As Double, ByVal Description As String) As sp_AccMovementDtlRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds here.
                Dim rowsp_AccMovementDtlRow As sp_AccMovementDtlRow = CType(Me.NewRow,sp_AccMovementDtlRow)
                ' Value order must match the column order that InitClass creates: GLCode at index
                ' 0, KeyInBy 1, KeyInDate 2, TrnDate 3, TranID 4, FundCode 5, AmountDR 6, AmountCR
                ' 7, SumDBCR 8, Description 9. Reordering either list silently stores values in
                ' the wrong columns.
                Dim columnValuesArray() As Object = New Object() {GLCode, KeyInBy, KeyInDate, TrnDate, TranID, FundCode, AmountDR, AmountCR, SumDBCR, Description}
                ' Each value is checked against its column's type and MaxLength here; for example,
                ' a GLCode longer than 30 characters is rejected before the row reaches the table.
                rowsp_AccMovementDtlRow.ItemArray = columnValuesArray
                ' Adding raises RowChanging and RowChanged with the Add action, which the
                ' overrides below relay as typed events.
                Me.Rows.Add(rowsp_AccMovementDtlRow)
                Return rowsp_AccMovementDtlRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new instance obtained from
                ' CreateInstance.
                Dim cln As sp_AccMovementDtlDataTable = CType(MyBase.Clone,sp_AccMovementDtlDataTable)
                ' InitVars rebinds the column fields by name to the clone's own Columns, so the
                ' typed accessors on the copy return columns of the copy.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base-class operations such as Clone create this derived type instead of a
                ' plain DataTable.
                Return New sp_AccMovementDtlDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up each column by name; a name missing from Columns leaves the matching
                ' field as Nothing, so the names here must match those used in InitClass.
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnTrnDate = MyBase.Columns("TrnDate")
                Me.columnTranID = MyBase.Columns("TranID")
                Me.columnFundCode = MyBase.Columns("FundCode")
                Me.columnAmountDR = MyBase.Columns("AmountDR")
                Me.columnAmountCR = MyBase.Columns("AmountCR")
                Me.columnSumDBCR = MyBase.Columns("SumDBCR")
                Me.columnDescription = MyBase.Columns("Description")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Creates ten columns in the order that defines ItemArray positions;
                ' MappingType.Element makes each one serialize as an XML child element.
                Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnTrnDate = New Global.System.Data.DataColumn("TrnDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDate)
                Me.columnTranID = New Global.System.Data.DataColumn("TranID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranID)
                Me.columnFundCode = New Global.System.Data.DataColumn("FundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCode)
                Me.columnAmountDR = New Global.System.Data.DataColumn("AmountDR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountDR)
                Me.columnAmountCR = New Global.System.Data.DataColumn("AmountCR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountCR)
                Me.columnSumDBCR = New Global.System.Data.DataColumn("SumDBCR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSumDBCR)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                ' MaxLength limits string length to 30, 19 and 15 characters for GLCode, KeyInBy
                ' and FundCode; a longer value is rejected when it is assigned.
                Me.columnGLCode.MaxLength = 30
                Me.columnKeyInBy.MaxLength = 19
                ' 2147483647 is Integer.MaxValue, which leaves TranID and Description with no
                ' practical length limit.
                Me.columnTranID.MaxLength = 2147483647
                Me.columnFundCode.MaxLength = 15
                ' Marks Description read-only; its value is meant to be set as the row is created,
                ' as Addsp_AccMovementDtlRow does through ItemArray.
                Me.columnDescription.ReadOnly = true
                Me.columnDescription.MaxLength = 2147483647
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_AccMovementDtlRow() As sp_AccMovementDtlRow
                ' Returns a detached row that carries this table's schema; it belongs to the table
                ' only after it is passed to Addsp_AccMovementDtlRow.
                Return CType(Me.NewRow,sp_AccMovementDtlRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow calls this override, which is why rows of this table are always
                ' sp_AccMovementDtlRow instances.
                Return New sp_AccMovementDtlRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base DataTable which row class this table produces.
                Return GetType(sp_AccMovementDtlRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers are notified
                ' before typed ones. The typed event is raised only when at least one handler is
                ' attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_AccMovementDtlRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowChanged(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same relay for RowChanging. A handler that throws here stops the change before
                ' it is applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_AccMovementDtlRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowChanging(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Relays RowDeleted after the base handlers, with the typed row and action.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_AccMovementDtlRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowDeleted(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Relays RowDeleting; as with the base event, an exception from a handler stops
                ' the deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_AccMovementDtlRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowDeleting(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_AccMovementDtlRow(ByVal row As sp_AccMovementDtlRow)
                ' Rows.Remove takes the row out of the collection entirely, unlike Delete, so no
                ' Deleted row is left for a later update to process.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type returned to XML serialization. Its content is a sequence
                ' of two wildcards and two fixed attributes that identify the dataset namespace
                ' and this table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The XML Schema wildcard may appear zero or more times, with no upper bound.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard must appear at least once; both wildcards use lax
                ' validation.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Reads the namespace from a fresh DsProGenBo instance, so the fixed value follows
                ' that dataset's Namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_AccMovementDtlDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to xs unless an identical schema is already
                ' registered under the same target namespace. This stops repeated calls from
                ' adding duplicates.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two buffers hold the serialized forms being compared: s1 holds the dataset
                    ' schema, and s2 is reused for each existing schema.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate, so bytes from an earlier schema
                            ' cannot affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths cannot be identical, so the byte-by-byte scan runs
                            ' only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together while their bytes match. The loop
                                ' stops at the end of s1 or at the first differing byte, where
                                ' s1.Position has not yet reached the end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched, so the schema is
                                ' already present and the type is returned without adding anything
                                ' to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical schema was found, or none existed for that namespace, so the
                ' dataset schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            
            ''' <summary>
            ''' Sets the table name, then creates the columns through InitClass inside BeginInit and
            ''' EndInit, so initialization completes as one step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexDailyTrialBalanceMstSelectByCashFlag"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. Case sensitivity, locale and
            ''' namespace are set only when they differ from the table's DataSet, so otherwise they
            ''' stay inherited. table.DataSet must not be Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two CultureInfo objects for the
                ' same culture name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied regardless of the DataSet's values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base restores the columns from info, and then
            ''' InitVars binds the column fields to them by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at the given position to the typed row; an out-of-range index fails
            ''' inside Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of the base RowChanging event, declared with a handler type
            ''' specific to this table's rows.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanging As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanged As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
