' Defines two strongly typed tables nested in the DsProUTFFo DataSet: one holding a single
' read-only double price column, and one holding distribution transaction rows with two string IDs
' and nine decimal amounts, which can be looked up through the table's primary key. Rows are
' always created through NewRow, which the overridden NewRowFromBuilder turns into the matching
' typed row class, so the casts in the typed Add, indexer, Find and event code hold. Each Add
' overload fills a new row's ItemArray by position and then appends it. Change and delete
' notifications run the base DataTable handlers first and are then re-raised as typed events. For
' XML serialization, the price table publishes a schema type that points at the whole DataSet
' schema, and adds that schema to the caller's set only when no copy already there matches it.
Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fn_GetUTFFloatPriceDataTable
        Inherits Global.System.Data.TypedTableBase(Of fn_GetUTFFloatPriceRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting with the typed row, before the base table finishes the delete.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetUTFFloatPriceRowDeleting As fn_GetUTFFloatPriceRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted with the typed row, after the delete has gone through.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetUTFFloatPriceRowDeleted As fn_GetUTFFloatPriceRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row the caller has already built, normally one from Newfn_GetUTFFloatPriceRow;
        ''' a row that belongs to another table is rejected by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfn_GetUTFFloatPriceRow(ByVal row As fn_GetUTFFloatPriceRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row in one call, and returns it so the caller can keep a
        ''' reference to the stored row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfn_GetUTFFloatPriceRow(ByVal UTFFloatPrice As Double) As fn_GetUTFFloatPriceRow
            ' NewRow goes through NewRowFromBuilder, so the result is already a
            ' fn_GetUTFFloatPriceRow and this cast cannot fail.
            Dim rowfn_GetUTFFloatPriceRow As fn_GetUTFFloatPriceRow = CType(Me.NewRow,fn_GetUTFFloatPriceRow)
            ' Values are matched to columns by position, so the single element goes into the only
            ' column, UTFFloatPrice.
            Dim columnValuesArray() As Object = New Object() {UTFFloatPrice}
            rowfn_GetUTFFloatPriceRow.ItemArray = columnValuesArray
            ' The value is written while the row is still detached, before it joins the table,
            ' because after that the read-only column rejects changes.
            Me.Rows.Add(rowfn_GetUTFFloatPriceRow)
            Return rowfn_GetUTFFloatPriceRow
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies the schema but no rows, and it gets the new object from
        ''' CreateInstance, so the cast to this typed table is valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fn_GetUTFFloatPriceDataTable = CType(MyBase.Clone,fn_GetUTFFloatPriceDataTable)
            ' Points the clone's column field at the clone's own UTFFloatPrice column, so its
            ' typed accessors do not read the source table's column.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base DataTable whenever it needs an empty table of the same kind, for
        ''' example in Clone, so copies keep the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fn_GetUTFFloatPriceDataTable()
        End Function
        
        ''' <summary>
        ''' Looks the column up by name in the existing Columns collection instead of creating it;
        ''' if no column has that name the indexer gives Nothing and the field is left unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUTFFloatPrice = MyBase.Columns("UTFFloatPrice")
        End Sub
        
        ''' <summary>
        ''' Creates the table's only column and adds it to the table; this runs for a fresh table,
        ''' whereas InitVars is for a table whose columns already exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' A double column with no default expression, written as a child element rather than
            ' an attribute when the table goes to XML.
            Me.columnUTFFloatPrice = New Global.System.Data.DataColumn("UTFFloatPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFFloatPrice)
            ' Once a row is in the table its price cannot be changed through the row; values have
            ' to be supplied when the row is built.
            Me.columnUTFFloatPrice.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with this table's schema; it is not in Rows until passed to
        ''' Addfn_GetUTFFloatPriceRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfn_GetUTFFloatPriceRow() As fn_GetUTFFloatPriceRow
            Return CType(Me.NewRow,fn_GetUTFFloatPriceRow)
        End Function
        
        ''' <summary>
        ''' The one place rows of this table are constructed, which is what makes every row handed
        ''' out by NewRow a fn_GetUTFFloatPriceRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fn_GetUTFFloatPriceRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table creates, matching what NewRowFromBuilder
        ''' returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fn_GetUTFFloatPriceRow)
        End Function
        
        ''' <summary>
        ''' Runs after a row has been added or changed; e.Action says which, and is passed through
        ''' unchanged to the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first so DataTable's own RowChanged subscribers see the change
            ' before the typed listeners.
            MyBase.OnRowChanged(e)
            ' The typed event argument is built only when a typed handler is attached, which saves
            ' an allocation on every row change otherwise.
            If (Not (Me.fn_GetUTFFloatPriceRowChangedEvent) Is Nothing) Then
                RaiseEvent fn_GetUTFFloatPriceRowChanged(Me, New fn_GetUTFFloatPriceRowChangeEvent(CType(e.Row,fn_GetUTFFloatPriceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed, so an exception thrown from a typed handler
        ''' propagates out of here and stops that change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fn_GetUTFFloatPriceRowChangingEvent) Is Nothing) Then
                RaiseEvent fn_GetUTFFloatPriceRowChanging(Me, New fn_GetUTFFloatPriceRowChangeEvent(CType(e.Row,fn_GetUTFFloatPriceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after the delete; the typed row is still passed along, but its current values can
        ''' no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fn_GetUTFFloatPriceRowDeletedEvent) Is Nothing) Then
                RaiseEvent fn_GetUTFFloatPriceRowDeleted(Me, New fn_GetUTFFloatPriceRowChangeEvent(CType(e.Row,fn_GetUTFFloatPriceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a row is marked deleted, while its values can still be read by the typed
        ''' handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fn_GetUTFFloatPriceRowDeletingEvent) Is Nothing) Then
                RaiseEvent fn_GetUTFFloatPriceRowDeleting(Me, New fn_GetUTFFloatPriceRowChangeEvent(CType(e.Row,fn_GetUTFFloatPriceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike a delete, Rows.Remove takes the row out of the collection altogether, so no
        ''' Deleted row is left behind for later change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefn_GetUTFFloatPriceRow(ByVal row As fn_GetUTFFloatPriceRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table during serialization: a sequence of open
        ''' any-elements plus two fixed attributes that name the DataSet namespace and this table
        ''' type, while the column schema itself lives in the DataSet schema added to xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' The first wildcard allows any number of elements from the XML Schema namespace,
            ' including none, validated only where a definition is known (lax).
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the DataSet DiffGram
            ' namespace, which carries the row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes have fixed values, so a reader can tell which DataSet namespace and
            ' which table type this content belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "fn_GetUTFFloatPriceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' A fresh DsProUTFFo instance is used only to produce its schema and namespace; it
            ' holds no data.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs has no schema for that target namespace, the comparison is skipped and the
            ' schema is simply added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Each schema is written into a memory stream so that it can be compared with
                ' candidates byte by byte.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate so that bytes left from the previous
                        ' schema do not affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose written lengths differ are skipped without reading any
                        ' bytes; for example, 4,200 bytes against 4,180 moves straight to the next
                        ' candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop has no body: the condition itself reads one byte from each
                            ' stream and advances both.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Once s1's position has reached its length, the candidate is taken to
                            ' match and the type is returned without adding dsSchema a second
                            ' time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well, so both streams are closed whether or not
                    ' a match was found.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no candidate matched, or when the namespace was absent, so the DataSet
            ' schema is registered in the caller's set before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoUTFDistTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoUTFDistTrnRow)
        
        ''' <summary>
        ''' Each field holds the DataColumn exposed by the like-named Column property below; the
        ''' fields are set by InitClass or InitVars, called from the constructors.
        ''' </summary>
        Private columnqEventTrxID As Global.System.Data.DataColumn
        
        Private columnqEvtDeclareID As Global.System.Data.DataColumn
        
        Private columnDistDE As Global.System.Data.DataColumn
        
        Private columnDistTaxableInc As Global.System.Data.DataColumn
        
        Private columnDistForeignTax As Global.System.Data.DataColumn
        
        Private columnDistLocalTax As Global.System.Data.DataColumn
        
        Private columnDistNonAllowExp As Global.System.Data.DataColumn
        
        Private columnDistNonTaxableInc As Global.System.Data.DataColumn
        
        Private columnUnitsBF As Global.System.Data.DataColumn
        
        Private columnDistUnits As Global.System.Data.DataColumn
        
        Private columnDistWTHTax As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before the columns are created, so the typed table and its XML
        ''' element are both named BoUTFDistTrn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoUTFDistTrn"
            ' BeginInit and EndInit bracket the column setup so the table treats it as a single
            ' initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but no columns or rows; table.DataSet
        ''' must not be Nothing, because every comparison reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Settings are copied only where the source table differs from its DataSet, so values
            ' that were only inherited stay inherited here too.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names; for example, an en-US table in an en-GB DataSet
            ' copies en-US, while two en-US values copy nothing.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because they are not
            ' inherited from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when a serialized table is read back; the base constructor restores the columns and
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The columns already exist after deserialization, so only the field references are
            ' looked up again, not created.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventTrxID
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
        Public ReadOnly Property DistDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistDE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistTaxableIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistTaxableInc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistForeignTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistForeignTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistLocalTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistLocalTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistNonAllowExpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistNonAllowExp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistNonTaxableIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistNonTaxableInc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistWTHTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistWTHTax
            End Get
        End Property
        
        ''' <summary>
        ''' The number of rows in the collection, deleted-but-not-accepted rows included.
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
        ''' A typed view of Rows by position; an index outside 0 to Count minus 1 fails in the Rows
        ''' indexer before the cast runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoUTFDistTrnRow
            Get
                Return CType(Me.Rows(index),BoUTFDistTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of DataTable's row events, passing the row as a BoUTFDistTrnRow so
        ''' handlers need no cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoUTFDistTrnRowChanging As BoUTFDistTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoUTFDistTrnRowChanged As BoUTFDistTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoUTFDistTrnRowDeleting As BoUTFDistTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoUTFDistTrnRowDeleted As BoUTFDistTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoUTFDistTrnRow(ByVal row As BoUTFDistTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row from its eleven column values in one call, returning the
        ''' stored row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoUTFDistTrnRow(ByVal qEventTrxID As String, ByVal qEvtDeclareID As String, ByVal DistDE As Decimal, ByVal DistTaxableInc As Decimal, ByVal DistForeignTax As Decimal, ByVal DistLocalTax As Decimal, ByVal DistNonAllowExp As Decimal, ByVal DistNonTaxableInc As Decimal, ByVal UnitsBF As Decimal, ByVal DistUnits As Decimal, ByVal DistWTHTax As Decimal) As BoUTFDistTrnRow
            Dim rowBoUTFDistTrnRow As BoUTFDistTrnRow = CType(Me.NewRow,BoUTFDistTrnRow)
            ' Values are assigned by position, so this order has to follow the table's column
            ' order: two IDs, then DistDE through DistWTHTax.
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, qEvtDeclareID, DistDE, DistTaxableInc, DistForeignTax, DistLocalTax, DistNonAllowExp, DistNonTaxableInc, UnitsBF, DistUnits, DistWTHTax}
            rowBoUTFDistTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoUTFDistTrnRow)
            Return rowBoUTFDistTrnRow
        End Function
        
        ''' <summary>
        ''' Looks a row up by its primary key, which must be a single column for the one-element key
        ''' array to fit; it returns Nothing when no row has that value, and Rows.Find throws if the
        ''' table has no primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As BoUTFDistTrnRow
            ' For example, FindByqEventTrxID("T1") gives the row whose key holds "T1", typed
            ' through the cast because every row here comes from NewRowFromBuilder.
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),BoUTFDistTrnRow)
        End Function
        
    End Class
    
End Class
End Namespace
