' Defines two strongly typed tables nested in the dsCALSAVOSystem DataSet: a charge-code table
' keyed by a unique qChargesType string, and a transaction-method table. A table built from
' scratch creates its columns in InitClass. A table produced by Clone or by deserialization
' instead rebinds its column fields by name in InitVars, so the typed accessors point at the live
' DataColumn objects. Rows are created through NewRow, which NewRowFromBuilder turns into the
' typed row class; adding, removing and finding rows are thin wrappers over the base Rows
' collection. Base row notifications are re-raised as typed events, and GetTypedTableSchema
' supplies the XML schema used when the table is serialized.
Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOSystem
        Inherits System.Data.DataSet
        
        Partial Public Class LorvoVexChargesCodeDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexChargesCodeRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base RowChanged handlers have run, carrying the
            ''' typed row and the DataRowAction that caused the change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexChargesCodeRowChanged As LorvoVexChargesCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row still holds its current values, before it is
            ''' marked as deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexChargesCodeRowDeleting As LorvoVexChargesCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row's state is Deleted, so handlers can no longer
            ''' read its current-version values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexChargesCodeRowDeleted As LorvoVexChargesCodeRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already be attached;
            ''' Rows.Add throws for a row owned by another table or added twice.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexChargesCodeRow(ByVal row As LorvoVexChargesCodeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call and returns it, so the caller gets the
            ''' row now stored in the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexChargesCodeRow(ByVal qChargesType As String, ByVal Description As String, ByVal Method As Integer, ByVal minValue As Decimal, ByVal FixAmount As Decimal, ByVal Rate As Double, ByVal CurrenyType As String, ByVal BaseField As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexChargesCodeRow
                ' NewRow goes through the NewRowFromBuilder override, so this cast to the typed
                ' row succeeds.
                Dim rowLorvoVexChargesCodeRow As LorvoVexChargesCodeRow = CType(Me.NewRow,LorvoVexChargesCodeRow)
                ' The order of values must match the column order laid down in InitClass, from
                ' qChargesType first to KeyInBy last; a value that cannot convert to its column's
                ' type makes the ItemArray assignment throw.
                Dim columnValuesArray() As Object = New Object() {qChargesType, Description, Method, minValue, FixAmount, Rate, CurrenyType, BaseField, KeyInDate, KeyInBy}
                rowLorvoVexChargesCodeRow.ItemArray = columnValuesArray
                ' A qChargesType already in the table breaks Constraint1 and makes this Add throw,
                ' so the new row is never attached and the table is left unchanged.
                Me.Rows.Add(rowLorvoVexChargesCodeRow)
                Return rowLorvoVexChargesCodeRow
            End Function
            
            ''' <summary>
            ''' Looks up by primary key and returns Nothing when no row matches; string comparison
            ''' follows the table's CaseSensitive setting, so with it False, "ab" finds the row
            ''' keyed "AB".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqChargesType(ByVal qChargesType As String) As LorvoVexChargesCodeRow
                ' Rows.Find works only because Constraint1 in InitClass is created as the primary
                ' key on qChargesType.
                Return CType(Me.Rows.Find(New Object() {qChargesType}),LorvoVexChargesCodeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance, so it is this typed
                ' class, but its column fields start out empty; InitVars rebinds them by name, or
                ' the typed column accessors would return Nothing.
                Dim cln As LorvoVexChargesCodeDataTable = CType(MyBase.Clone,LorvoVexChargesCodeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base Clone and Copy produce this typed table rather than a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New LorvoVexChargesCodeDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the column fields to columns that already exist, after a clone or after
            ''' deserialization; a name that is not found leaves its field as Nothing instead of
            ''' throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqChargesType = MyBase.Columns("qChargesType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnMethod = MyBase.Columns("Method")
                Me.columnminValue = MyBase.Columns("minValue")
                Me.columnFixAmount = MyBase.Columns("FixAmount")
                Me.columnRate = MyBase.Columns("Rate")
                Me.columnCurrenyType = MyBase.Columns("CurrenyType")
                Me.columnBaseField = MyBase.Columns("BaseField")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Creates the columns and rules for a brand-new table; InitVars must not be used here,
            ''' because the columns do not exist yet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes the positional order that
                ' AddLorvoVexChargesCodeRow uses for its ItemArray.
                Me.columnqChargesType = New System.Data.DataColumn("qChargesType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqChargesType)
                Me.columnDescription = New System.Data.DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnMethod = New System.Data.DataColumn("Method", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMethod)
                Me.columnminValue = New System.Data.DataColumn("minValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnminValue)
                Me.columnFixAmount = New System.Data.DataColumn("FixAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixAmount)
                Me.columnRate = New System.Data.DataColumn("Rate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate)
                Me.columnCurrenyType = New System.Data.DataColumn("CurrenyType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrenyType)
                Me.columnBaseField = New System.Data.DataColumn("BaseField", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseField)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the table's primary key, which
                ' FindByqChargesType depends on.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqChargesType}, true))
                ' Together these rules require qChargesType to be present, distinct across rows
                ' and at most five characters long.
                Me.columnqChargesType.AllowDBNull = false
                Me.columnqChargesType.Unique = true
                ' A longer value is rejected when assigned; for example, the six-character
                ' "ABCDEF" throws, while "ABCDE" is accepted.
                Me.columnqChargesType.MaxLength = 5
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnMethod.AllowDBNull = false
                Me.columnminValue.AllowDBNull = false
                ' FixAmount, Rate, CurrenyType and BaseField keep AllowDBNull at its default, so
                ' they may hold DBNull, while CurrenyType is capped at two characters and
                ' BaseField at fifty.
                Me.columnCurrenyType.MaxLength = 2
                Me.columnBaseField.MaxLength = 50
                ' Leaving KeyInDate or KeyInBy empty fails when the row is added, because these
                ' columns do not allow DBNull.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' The returned row is detached: its values can be set freely, but it joins the table
            ''' and its constraints are checked only when it is passed to AddLorvoVexChargesCodeRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexChargesCodeRow() As LorvoVexChargesCodeRow
                Return CType(Me.NewRow,LorvoVexChargesCodeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Overriding this makes NewRow return LorvoVexChargesCodeRow instances, which the
                ' CType casts in the Add and New row methods rely on.
                Return New LorvoVexChargesCodeRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so that the typed cast in the Item
            ''' property holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LorvoVexChargesCodeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so untyped RowChanged handlers see the change before
                ' the typed event fires.
                MyBase.OnRowChanged(e)
                ' Checking the event's backing delegate means the typed event arguments are built
                ' only when there is at least one subscriber.
                If (Not (Me.LorvoVexChargesCodeRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexChargesCodeRowChanged(Me, New LorvoVexChargesCodeRowChangeEvent(CType(e.Row,LorvoVexChargesCodeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Follows the same pattern as OnRowChanged: base RowChanging handlers run first,
                ' and then the typed event is raised before the change is applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexChargesCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexChargesCodeRowChanging(Me, New LorvoVexChargesCodeRowChangeEvent(CType(e.Row,LorvoVexChargesCodeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The row passed on here is already in the Deleted state.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexChargesCodeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexChargesCodeRowDeleted(Me, New LorvoVexChargesCodeRowChangeEvent(CType(e.Row,LorvoVexChargesCodeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs before the deletion takes effect, so the typed handlers still see the row
                ' as it was.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexChargesCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexChargesCodeRowDeleting(Me, New LorvoVexChargesCodeRowChangeEvent(CType(e.Row,LorvoVexChargesCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out entirely, which is the same as Delete followed by
            ''' AcceptChanges, so no pending deletion remains for a later database update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexChargesCodeRow(ByVal row As LorvoVexChargesCodeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds a complex type that accepts any XML Schema content plus one diffgram element,
            ''' tags it with the DataSet namespace and this table's type name, and makes sure the
            ''' DataSet's schema is in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of schema elements
                ' appear, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one diffgram element is required, which carries the table's rows.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A throwaway dsCALSAVOSystem instance is created only to read its namespace and
                ' its serializable schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexChargesCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for the same target namespace, each one is written
                ' out and compared byte by byte with this DataSet's schema, so an identical copy
                ' is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' The same s2 stream is reused for each candidate schema, so it is
                            ' emptied before each write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot be identical, so the byte
                            ' comparison runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first pair of bytes that differ or at the
                                ' end of s1; for example, two 300-byte schemas that differ at byte
                                ' 120 stop with Position at 120, not 300.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the type is returned without
                                ' adding anything to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early return as well as on
                        ' the normal exit.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from xs or when no registered schema
                ' matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOTranMethodCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIOTranMethodCalsavoRow)
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass, so the columns and constraints are set up
            ''' as one initialization before the table is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOTranMethodCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings, not columns or rows; the source table must belong
            ''' to a DataSet, because its DataSet's settings are read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value; otherwise the new table keeps inheriting from
                ' whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their name strings, so two culture objects with the same
                ' name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns and rows from the serialized data, and
            ''' InitVars then binds the column fields to those restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The typed column accessors return fields set by InitClass or InitVars, and give
            ''' Nothing if neither has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTranMethodColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqTranMethod
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranMethodDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranMethodDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designers and property grids; it always equals Rows.Count.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOTranMethodCalsavoRow
                Get
                    ' An index outside 0 to Count - 1 throws from Rows. The cast expects every row
                    ' to be an aaDORDAVIOTranMethodCalsavoRow.
                    Return CType(Me.Rows(index),aaDORDAVIOTranMethodCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Re-raised from OnRowChanging overrides like those on the charge-code table, with the
            ''' typed row and its action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOTranMethodCalsavoRowChanging As aaDORDAVIOTranMethodCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Fires after a change to an aaDORDAVIOTranMethodCalsavoRow has been applied.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOTranMethodCalsavoRowChanged As aaDORDAVIOTranMethodCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Fires before a row of this table is marked as deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOTranMethodCalsavoRowDeleting As aaDORDAVIOTranMethodCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
