' Defines two typed tables inside the dsCALSAVODer DataSet. The first is keyed on the pair
' AttributeCode plus Attribute and holds a description and key-in audit columns. The second is a
' wide table of underlying-instrument pricing, strike, knock-out and knock-in columns. Each table
' keeps private references to its DataColumns: InitClass creates the columns and InitVars re-binds
' them by name after a clone or deserialization, so the typed column properties and row accessors
' work. Base DataTable row events are forwarded as typed events only when a handler is attached.
' GetTypedTableSchema supplies the XML schema and adds the DataSet schema to the caller's set
' unless a byte-equal copy is already registered there.
Option Strict Off
Option Explicit On

Namespace RenvaNor
Partial Public Class dsCALSAVODer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDerAttributeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDerAttributeCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base event, and only when at least one handler is
        ''' attached. The arguments carry the row cast to aaDerAttributeCalsavoRow and the
        ''' DataRowAction taken from the base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerAttributeCalsavoRowDeleted As aaDerAttributeCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDerAttributeCalsavoRow(ByVal row As aaDerAttributeCalsavoRow)
            ' The row must come from NewaaDerAttributeCalsavoRow on this table and must not already
            ' belong to a table. A duplicate key or a null value throws here.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDerAttributeCalsavoRow(ByVal AttributeCode As String, ByVal Attribute As String, ByVal Description As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As aaDerAttributeCalsavoRow
            ' NewRow goes through NewRowFromBuilder, which is why this cast holds. The row stays
            ' detached from the table until Rows.Add below.
            Dim rowaaDerAttributeCalsavoRow As aaDerAttributeCalsavoRow = CType(Me.NewRow,aaDerAttributeCalsavoRow)
            ' Positions must match the column order built in InitClass: AttributeCode, Attribute,
            ' Description, KeyInBy, KeyInDate. For example, ("A1", "Colour", "Red", "kim", today)
            ' puts "A1" in item 0 and the date in item 4. A Nothing element leaves that column at
            ' its default of DBNull, which the AllowDBNull false rules reject once the row is
            ' added.
            Dim columnValuesArray() As Object = New Object() {AttributeCode, Attribute, Description, KeyInBy, KeyInDate}
            rowaaDerAttributeCalsavoRow.ItemArray = columnValuesArray
            ' Adding checks the unique key on (AttributeCode, Attribute) and the non-null rules.
            ' If a check fails, the exception leaves this method, the row is not in the table and
            ' no row is returned.
            Me.Rows.Add(rowaaDerAttributeCalsavoRow)
            Return rowaaDerAttributeCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAttributeCodeAttribute(ByVal AttributeCode As String, ByVal Attribute As String) As aaDerAttributeCalsavoRow
            ' Rows.Find searches the primary key set by the constraint in InitClass, so the values
            ' must be given in key order: code first, then attribute. If no row matches, Find
            ' returns Nothing and the cast passes Nothing through. Whether "a1" matches "A1"
            ' depends on the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {AttributeCode, Attribute}),aaDerAttributeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a table obtained from CreateInstance, so the
            ' result is of this typed class. Its private column fields are still unset at this
            ' point.
            Dim cln As aaDerAttributeCalsavoDataTable = CType(MyBase.Clone,aaDerAttributeCalsavoDataTable)
            ' Without this step, the clone's column fields would stay Nothing even though the
            ' cloned Columns collection holds the columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a fresh empty table of the same kind, as
            ' in Clone. Returning this typed class keeps copies typed.
            Return New aaDerAttributeCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookups are by column name, so every name here must match the one given in
            ' InitClass. The name indexer of DataColumnCollection returns Nothing for an unknown
            ' name, so a renamed column would leave its field Nothing with no error at this point.
            Me.columnAttributeCode = MyBase.Columns("AttributeCode")
            Me.columnAttribute = MyBase.Columns("Attribute")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Columns.Add calls fixes the ItemArray positions that the
            ' five-argument Add overload relies on.
            Me.columnAttributeCode = New Global.System.Data.DataColumn("AttributeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttributeCode)
            Me.columnAttribute = New Global.System.Data.DataColumn("Attribute", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttribute)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' The final True makes this unique constraint the table's primary key, which is what
            ' Rows.Find uses. A second row with the same code and attribute pair is rejected when
            ' it is added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAttributeCode, Me.columnAttribute}, true))
            ' All five columns are required. String lengths are capped at 15 for the code, 50 for
            ' the attribute, 500 for the description and 50 for KeyInBy. The date column has no
            ' length cap.
            Me.columnAttributeCode.AllowDBNull = false
            Me.columnAttributeCode.MaxLength = 15
            Me.columnAttribute.AllowDBNull = false
            Me.columnAttribute.MaxLength = 50
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDerAttributeCalsavoRow() As aaDerAttributeCalsavoRow
            ' The row is returned detached. Set all five required columns before passing it to
            ' AddaaDerAttributeCalsavoRow(row), or the add fails the non-null rules.
            Return CType(Me.NewRow,aaDerAttributeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Because of this, every NewRow on this table returns an aaDerAttributeCalsavoRow, which
            ' is what lets the CType casts in the Add and New row methods succeed.
            Return New aaDerAttributeCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row class this table produces. It must name the same
            ' class that NewRowFromBuilder constructs.
            Return GetType(aaDerAttributeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so plain RowChanged handlers see the change before the
            ' typed handlers do. The null check skips building event arguments when no typed
            ' handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDerAttributeCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDerAttributeCalsavoRowChanged(Me, New aaDerAttributeCalsavoRowChangeEvent(CType(e.Row,aaDerAttributeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before the new values are committed to the row, so typed handlers can
            ' inspect the row in its pre-change state.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDerAttributeCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDerAttributeCalsavoRowChanging(Me, New aaDerAttributeCalsavoRowChangeEvent(CType(e.Row,aaDerAttributeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time Deleted fires, the row state is Deleted. Reading its current values then
            ' throws, so handlers must read the Original version instead.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDerAttributeCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDerAttributeCalsavoRowDeleted(Me, New aaDerAttributeCalsavoRowChangeEvent(CType(e.Row,aaDerAttributeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row is marked deleted, so handlers can still read its
            ' current values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDerAttributeCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDerAttributeCalsavoRowDeleting(Me, New aaDerAttributeCalsavoRowChangeEvent(CType(e.Row,aaDerAttributeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDerAttributeCalsavoRow(ByVal row As aaDerAttributeCalsavoRow)
            ' Rows.Remove takes the row out at once, unlike row.Delete, which leaves a Deleted row
            ' until AcceptChanges. The row must belong to this table.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned complex type wraps the table for XML serialization. It holds a sequence
            ' of any XML Schema element followed by a diffgram element, plus two fixed attributes
            ' naming the DataSet namespace and this table's type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The DataSet instance is created only to read its Namespace and its serializable
            ' schema. It is never returned.
            Dim ds As dsCALSAVODer = New dsCALSAVODer()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Zero up to an unbounded number of elements from the XML Schema namespace may appear
            ' here. Decimal.MaxValue serves as the unbounded limit. Lax processing validates an
            ' element only when its schema is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Exactly one diffgram element is required, since MinOccurs is 1 and MaxOccurs stays
            ' at its default of 1. Lax processing applies as above.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value ties serialized data to the namespace of dsCALSAVODer, as read from
            ' the temporary instance.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDerAttributeCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This is the DataSet's own schema. It is either found already in xs or added to it
            ' below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Each schema already registered under the same target namespace is serialized and
            ' compared byte by byte with this one. When one compares equal, the method returns
            ' without adding a second copy.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each candidate schema is written
                    ' into s2 inside the loop.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from an earlier, longer
                        ' candidate from being compared with the current one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A candidate whose serialized length differs is skipped without reading
                        ' any bytes. For example, a 1180-byte schema against a 1200-byte s1 is
                        ' passed over at once.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound after writing, because writing leaves their
                            ' positions at the end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop advances both streams one byte at a time while s1 has bytes
                            ' left and the two bytes read are equal.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The schema counts as already present when s1 has been read to its
                            ' end. The method then returns the wrapper type without touching xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit from the Try,
                    ' including the early Return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when xs held no schema for the namespace or no candidate compared
            ' equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDerUnderlyingCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDerUnderlyingCalsavoRow)
        
        ''' <summary>
        ''' Cached references to this table's columns. Each is returned unchanged by its matching
        ''' Column property. They are bound in InitClass or, after deserialization, in InitVars, and
        ''' are Nothing until one of those has run.
        ''' </summary>
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqUnderlyingCode As Global.System.Data.DataColumn
        
        Private columnUnderlyingName As Global.System.Data.DataColumn
        
        Private columnUnderlyingOthCode As Global.System.Data.DataColumn
        
        Private columnUnderlyingCurrency As Global.System.Data.DataColumn
        
        Private columnSpotPrice As Global.System.Data.DataColumn
        
        Private columniContractMultiple As Global.System.Data.DataColumn
        
        Private columniContractRndOption As Global.System.Data.DataColumn
        
        Private columniContractRndDecimal As Global.System.Data.DataColumn
        
        Private columnGearingRatio As Global.System.Data.DataColumn
        
        Private columnCallableFlag As Global.System.Data.DataColumn
        
        Private columnKOSettLag As Global.System.Data.DataColumn
        
        Private columnKORebatePerc As Global.System.Data.DataColumn
        
        Private columnKOObservation As Global.System.Data.DataColumn
        
        Private columnKIObservation As Global.System.Data.DataColumn
        
        Private columnFixedStrikePrice As Global.System.Data.DataColumn
        
        Private columnFixedCallStrikePrice As Global.System.Data.DataColumn
        
        Private columnFixedKOPrice As Global.System.Data.DataColumn
        
        Private columnFixedKIPrice As Global.System.Data.DataColumn
        
        Private columnFStrikePricePerc As Global.System.Data.DataColumn
        
        Private columnFStrikePrice As Global.System.Data.DataColumn
        
        Private columnFCallStrikePricePerc As Global.System.Data.DataColumn
        
        Private columnFCallStrikePrice As Global.System.Data.DataColumn
        
        Private columnFKOPricePerc As Global.System.Data.DataColumn
        
        Private columnFKOPrice As Global.System.Data.DataColumn
        
        Private columnFKIPricePerc As Global.System.Data.DataColumn
        
        Private columnFKIPrice As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKOStepDownPerc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The table name is set before the column setup. BeginInit and EndInit bracket
            ' InitClass, so the schema work it does is finished as one unit when EndInit runs.
            MyBase.New
            Me.TableName = "aaDerUnderlyingCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies table-level settings from an existing table but no columns or rows. The
            ' source table must belong to a DataSet, because table.DataSet is read without a
            ' check.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its DataSet. Otherwise these settings keep following the DataSet this table
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name, so two distinct CultureInfo objects for
            ' the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whether or not they differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars then rebinds the private column fields to those restored columns.
            MyBase.New(info, context)
            ' Without this step, every Column property of a deserialized table would return
            ' Nothing.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Like the other Column properties below, this returns the cached field directly,
                ' with no lookup by name. It is Nothing if read before InitClass or InitVars has
                ' bound it.
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUnderlyingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUnderlyingCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnderlyingNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnderlyingName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnderlyingOthCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnderlyingOthCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnderlyingCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnderlyingCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SpotPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpotPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iContractMultipleColumn() As Global.System.Data.DataColumn
            Get
                ' The column object returned here can be used wherever a DataColumn is accepted,
                ' such as indexing a row, without repeating its name as a string.
                Return Me.columniContractMultiple
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iContractRndOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniContractRndOption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iContractRndDecimalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniContractRndDecimal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GearingRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGearingRatio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CallableFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallableFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KOSettLagColumn() As Global.System.Data.DataColumn
            Get
                ' This property and the other knock-out and knock-in column properties return the
                ' cached fields and do no computation of their own.
                Return Me.columnKOSettLag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KORebatePercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKORebatePerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KOObservationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOObservation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KIObservationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKIObservation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FixedStrikePriceColumn() As Global.System.Data.DataColumn
            Get
                ' This property and the other Fixed and F strike and price properties return the
                ' cached columns one by one. The values are held in each row and are not derived
                ' here.
                Return Me.columnFixedStrikePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FixedCallStrikePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFixedCallStrikePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FixedKOPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFixedKOPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FixedKIPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFixedKIPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FStrikePricePercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFStrikePricePerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FStrikePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFStrikePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCallStrikePricePercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCallStrikePricePerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCallStrikePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCallStrikePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FKOPricePercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFKOPricePerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FKOPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFKOPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FKIPricePercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFKIPricePerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FKIPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFKIPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                ' These audit columns share their names with the audit columns of
                ' aaDerAttributeCalsavoDataTable but are separate DataColumn objects belonging to
                ' this table.
                Return Me.columnKeyInBy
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
        Public ReadOnly Property KOStepDownPercColumn() As Global.System.Data.DataColumn
            Get
                ' The last cached column property. Like the others, it returns Nothing before the
                ' column fields are bound.
                Return Me.columnKOStepDownPerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so
                ' this count can exceed the number of live rows. Browsable(false) hides the
                ' property from designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDerUnderlyingCalsavoRow
            Get
                ' The index is zero-based over Rows, so a table with Count 3 accepts 0 to 2. Any
                ' other index throws. Rows marked Deleted are still returned at their index.
                Return CType(Me.Rows(index),aaDerUnderlyingCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised with a typed row before a change to a row of this table is applied. Attach a
        ''' handler here to inspect the row while it is still in its pre-change state.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerUnderlyingCalsavoRowChanging As aaDerUnderlyingCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
