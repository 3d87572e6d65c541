' Defines typed ADO.NET tables that live inside the DsProUTFFo DataSet: one holds attribute codes
' keyed by a unique AttributeCode, the other holds seventeen columns of portfolio, stock, payment,
' schedule and audit values. The attribute-code table creates its columns and constraints in
' InitClass, and InitVars caches the column objects in fields so typed accessors and Clone can
' reuse them. Row add, find and remove helpers wrap the base Rows collection and cast to the typed
' row class. The overridden On* handlers pass base change notifications on as typed events after
' the base processing. GetTypedTableSchema builds an XML schema type for a table and adds the
' owning DataSet's schema to the caller's schema set unless a byte-identical copy is already
' there.
Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaUTFAttributeCodeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaUTFAttributeCodeCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base table has finished its own handling,
            ''' carrying the typed row and the DataRowAction that caused the change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFAttributeCodeCalsavoRowChanged As aaUTFAttributeCodeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the deletion takes effect, so handlers can still
            ''' read the row's current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFAttributeCodeCalsavoRowDeleting As aaUTFAttributeCodeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is marked deleted; in that state, reading its
            ''' current values throws DeletedRowInaccessibleException, so handlers should read the
            ''' original version if they need data.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFAttributeCodeCalsavoRowDeleted As aaUTFAttributeCodeCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaUTFAttributeCodeCalsavoRow(ByVal row As aaUTFAttributeCodeCalsavoRow)
                ' The row must be detached and must come from this table's NewRow or
                ' NewaaUTFAttributeCodeCalsavoRow; adding a row that already belongs to a table
                ' throws ArgumentException, and a duplicate AttributeCode fails the unique
                ' constraint.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaUTFAttributeCodeCalsavoRow(ByVal AttributeCode As String, ByVal AttributeCodeType As String, ByVal Description As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As aaUTFAttributeCodeCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds for rows this table creates.
                Dim rowaaUTFAttributeCodeCalsavoRow As aaUTFAttributeCodeCalsavoRow = CType(Me.NewRow,aaUTFAttributeCodeCalsavoRow)
                ' The array order must match the column order created in InitClass; for example
                ' ("A1", "T", "Text", "user", today) puts "A1" in AttributeCode and today in
                ' KeyInDate, and reordering the columns would silently shift values into the wrong
                ' fields.
                Dim columnValuesArray() As Object = New Object() {AttributeCode, AttributeCodeType, Description, KeyInBy, KeyInDate}
                rowaaUTFAttributeCodeCalsavoRow.ItemArray = columnValuesArray
                ' Constraints are checked when the row joins the table: a repeated AttributeCode
                ' raises ConstraintException and a missing value in any of the five required
                ' columns raises NoNullAllowedException, leaving the row out of the table.
                Me.Rows.Add(rowaaUTFAttributeCodeCalsavoRow)
                Return rowaaUTFAttributeCodeCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByAttributeCode(ByVal AttributeCode As String) As aaUTFAttributeCodeCalsavoRow
                ' Rows.Find searches on the primary key set by the unique constraint in InitClass,
                ' so the single key value is an AttributeCode; the result is Nothing when no row
                ' matches, and string matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {AttributeCode}),aaUTFAttributeCodeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance, so it is this typed class
                ' with the same schema but no rows.
                Dim cln As aaUTFAttributeCodeCalsavoDataTable = CType(MyBase.Clone,aaUTFAttributeCodeCalsavoDataTable)
                ' The copy's column fields start as Nothing; InitVars rebinds them to the copy's
                ' own columns so the accessors do not point at the source table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base operations such as Clone and Copy create an instance of this typed
                ' table instead of a plain DataTable.
                Return New aaUTFAttributeCodeCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Binds each field by column name to columns that already exist, either from
                ' InitClass or from deserialization; a name not present in Columns leaves its
                ' field Nothing.
                Me.columnAttributeCode = MyBase.Columns("AttributeCode")
                Me.columnAttributeCodeType = MyBase.Columns("AttributeCodeType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the same order the values array in
                ' AddaaUTFAttributeCodeCalsavoRow uses.
                Me.columnAttributeCode = New Global.System.Data.DataColumn("AttributeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAttributeCode)
                Me.columnAttributeCodeType = New Global.System.Data.DataColumn("AttributeCodeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAttributeCodeType)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final True makes this constraint the primary key, which FindByAttributeCode
                ' depends on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAttributeCode}, true))
                ' AttributeCode must be present and different on every row.
                Me.columnAttributeCode.AllowDBNull = false
                Me.columnAttributeCode.Unique = true
                ' String limits are 15 characters for AttributeCode, 10 for AttributeCodeType, 500
                ' for Description and 50 for KeyInBy.
                Me.columnAttributeCode.MaxLength = 15
                Me.columnAttributeCodeType.AllowDBNull = false
                Me.columnAttributeCodeType.MaxLength = 10
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                ' All five columns reject DBNull, so every value must be set before the row is
                ' added.
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaUTFAttributeCodeCalsavoRow() As aaUTFAttributeCodeCalsavoRow
                ' The new row is detached. It is not in Rows until passed to
                ' AddaaUTFAttributeCodeCalsavoRow.
                Return CType(Me.NewRow,aaUTFAttributeCodeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this, which is why every row the table creates is the
                ' typed row class.
                Return New aaUTFAttributeCodeCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to use when it builds typed row arrays.
                Return GetType(aaUTFAttributeCodeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base handling runs first, so the base RowChanged event fires before the typed
                ' event.
                MyBase.OnRowChanged(e)
                ' Skips creating the event argument when no handler is attached.
                If (Not (Me.aaUTFAttributeCodeCalsavoRowChangedEvent) Is Nothing) Then
                    ' The cast relies on every row in this table being typed, which
                    ' NewRowFromBuilder ensures.
                    RaiseEvent aaUTFAttributeCodeCalsavoRowChanged(Me, New aaUTFAttributeCodeCalsavoRowChangeEvent(CType(e.Row,aaUTFAttributeCodeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is committed, so typed handlers see the row as it is
                ' being changed.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaUTFAttributeCodeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaUTFAttributeCodeCalsavoRowChanging(Me, New aaUTFAttributeCodeCalsavoRowChangeEvent(CType(e.Row,aaUTFAttributeCodeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same relay pattern as OnRowChanged, applied after the row has been marked
                ' deleted.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaUTFAttributeCodeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaUTFAttributeCodeCalsavoRowDeleted(Me, New aaUTFAttributeCodeCalsavoRowChangeEvent(CType(e.Row,aaUTFAttributeCodeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same relay pattern, applied before the row is marked deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaUTFAttributeCodeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaUTFAttributeCodeCalsavoRowDeleting(Me, New aaUTFAttributeCodeCalsavoRowChangeEvent(CType(e.Row,aaUTFAttributeCodeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaUTFAttributeCodeCalsavoRow(ByVal row As aaUTFAttributeCodeCalsavoRow)
                ' Rows.Remove takes the row out of the table immediately instead of leaving it in
                ' the Deleted state, so no deleted row remains for later change tracking to pick
                ' up.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned type is a sequence of any elements from the XML Schema namespace,
                ' followed by a required element from the diffgram namespace, plus two fixed
                ' attributes naming the namespace and table class.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model expresses an unbounded
                ' occurrence count.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs keeps its default of 1, so exactly one diffgram element is expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName values let a reader map the XML back to
                ' this DataSet and table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaUTFAttributeCodeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate can only exist if the target namespace is already in the set;
                ' otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 so it can be compared with
                        ' each existing schema in the same namespace.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cleared on each pass so bytes from a longer schema from the
                            ' previous pass do not remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are a cheap first filter; schemas of different lengths
                            ' cannot match and skip the byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Compares the streams one byte at a time and stops at the first
                                ' difference or at the end of s1; for two 100-byte streams that
                                ' differ at byte 40, s1.Position stops at 40, not 100, so the next
                                ' schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the type is returned without
                                ' adding a second copy.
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
                ' Reached when the namespace was absent or no byte-identical schema was found, so
                ' the set can end up with several different schemas for one namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaUTFRSPCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaUTFRSPCalsavoRow)
            
            ''' <summary>
            ''' These column fields are set during construction by InitClass and after
            ''' deserialization by InitVars; the Column properties below return them directly.
            ''' </summary>
            Private columnqFundPortfolioCode As Global.System.Data.DataColumn
            
            Private columnqUTFStockCode As Global.System.Data.DataColumn
            
            Private columnRSPDetailNo As Global.System.Data.DataColumn
            
            Private columnRSPNo As Global.System.Data.DataColumn
            
            Private columnRSPType As Global.System.Data.DataColumn
            
            Private columnRegPayAmt As Global.System.Data.DataColumn
            
            Private columnPayCurr As Global.System.Data.DataColumn
            
            Private columnPayRefNo As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnFrequency As Global.System.Data.DataColumn
            
            Private columnStartDate As Global.System.Data.DataColumn
            
            Private columnTerminationDate As Global.System.Data.DataColumn
            
            Private columnRSPDate As Global.System.Data.DataColumn
            
            Private columnLstRSPDate As Global.System.Data.DataColumn
            
            Private columnInactive As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass, so it is already in place while columns
                ' and constraints are created.
                Me.TableName = "aaUTFRSPCalsavo"
                ' BeginInit and EndInit wrap the column and constraint setup so the table finishes
                ' initializing as one unit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies only table-level settings and creates no columns, so the new table is
                ' empty until columns are added.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value, so settings inherited from the DataSet stay
                ' inherited; the source table must belong to a DataSet, because table.DataSet is
                ' read without a null check.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two cultures with the same name
                ' count as equal.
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
                ' The base deserialization constructor restores the columns, so only InitVars runs
                ' to rebind the fields; calling InitClass here would try to add the same columns
                ' again.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundPortfolioCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Each column property returns the field cached by InitClass or InitVars, and
                    ' is Nothing until one of them has run.
                    Return Me.columnqFundPortfolioCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSPDetailNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRSPDetailNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSPNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRSPNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSPTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRSPType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RegPayAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRegPayAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayRefNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayRefNo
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
            Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStartDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TerminationDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTerminationDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSPDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRSPDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LstRSPDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLstRSPDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInactive
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that are not yet accepted, so it can
                    ' be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaUTFRSPCalsavoRow
                Get
                    ' Indexes into Rows by position; an out-of-range index throws
                    ' IndexOutOfRangeException, and the cast relies on every row being the typed
                    ' row class.
                    Return CType(Me.Rows(index),aaUTFRSPCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The handler type is shared with the table's other typed row events, so one handler
            ''' signature can serve change and delete notifications.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFRSPCalsavoRowChanging As aaUTFRSPCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
