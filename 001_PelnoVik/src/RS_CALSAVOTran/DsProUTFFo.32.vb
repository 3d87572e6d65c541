' Defines two strongly typed tables nested in the DsProUTFFo dataset. BoUTFDistTrnDataTable keys
' each row on a required string ID and holds nine required Decimal amounts.
' fn_UTFSetProcessAccDateDataTable holds a single read-only Date column. For each table, InitClass
' builds the columns and constraints on a fresh table, and InitVars rebinds the column fields by
' name after Clone or deserialization. NewRow reaches NewRowFromBuilder to produce typed rows,
' base row notifications are re-raised as typed events, and GetTypedTableSchema gives XML
' serialization a schema while adding the dataset schema to the caller's set once.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoUTFDistTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoUTFDistTrnRow)
        
        ''' <summary>
        ''' Copies the table through the base Clone, which builds the copy via CreateInstance and
        ''' copies the columns into it. The copy's column fields are still unset at that point, so
        ''' they must be bound again before the typed accessors can be used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoUTFDistTrnDataTable = CType(MyBase.Clone,BoUTFDistTrnDataTable)
            ' Without this call, the column fields of the copy would still be Nothing.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and similar base operations call this to get an empty instance of the
        ''' typed class, not a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoUTFDistTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name in the existing Columns collection. This serves tables
        ''' whose columns were created by the base class, such as clones or deserialized tables,
        ''' instead of by InitClass. A name that is absent leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
            Me.columnDistDE = MyBase.Columns("DistDE")
            Me.columnDistTaxableInc = MyBase.Columns("DistTaxableInc")
            Me.columnDistForeignTax = MyBase.Columns("DistForeignTax")
            Me.columnDistLocalTax = MyBase.Columns("DistLocalTax")
            Me.columnDistNonAllowExp = MyBase.Columns("DistNonAllowExp")
            Me.columnDistNonTaxableInc = MyBase.Columns("DistNonTaxableInc")
            Me.columnUnitsBF = MyBase.Columns("UnitsBF")
            Me.columnDistUnits = MyBase.Columns("DistUnits")
            Me.columnDistWTHTax = MyBase.Columns("DistWTHTax")
        End Sub
        
        ''' <summary>
        ''' Builds the schema on a new table. It adds eleven columns in a fixed order, two String
        ''' and nine Decimal, and sets their constraints. The column order is the order of values in
        ''' the row's ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnqEvtDeclareID = New Global.System.Data.DataColumn("qEvtDeclareID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEvtDeclareID)
            Me.columnDistDE = New Global.System.Data.DataColumn("DistDE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistDE)
            Me.columnDistTaxableInc = New Global.System.Data.DataColumn("DistTaxableInc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistTaxableInc)
            Me.columnDistForeignTax = New Global.System.Data.DataColumn("DistForeignTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistForeignTax)
            Me.columnDistLocalTax = New Global.System.Data.DataColumn("DistLocalTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistLocalTax)
            Me.columnDistNonAllowExp = New Global.System.Data.DataColumn("DistNonAllowExp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistNonAllowExp)
            Me.columnDistNonTaxableInc = New Global.System.Data.DataColumn("DistNonTaxableInc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistNonTaxableInc)
            Me.columnUnitsBF = New Global.System.Data.DataColumn("UnitsBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsBF)
            Me.columnDistUnits = New Global.System.Data.DataColumn("DistUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistUnits)
            Me.columnDistWTHTax = New Global.System.Data.DataColumn("DistWTHTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistWTHTax)
            ' The final True makes this unique constraint the table's primary key on qEventTrxID.
            ' Adding a second row with the same ID raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
            ' Because the key column must be non-null and unique, every row needs a distinct,
            ' non-null qEventTrxID before it is added.
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.Unique = true
            ' A value longer than 19 characters is rejected with an ArgumentException when it is
            ' assigned. For example, a 20-character ID fails, while a 19-character ID is accepted.
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnqEvtDeclareID.AllowDBNull = false
            Me.columnqEvtDeclareID.MaxLength = 20
            ' The nine amount columns are required, so a row whose amount is still DBNull when it
            ' is added or ended is rejected with a NoNullAllowedException.
            Me.columnDistDE.AllowDBNull = false
            Me.columnDistTaxableInc.AllowDBNull = false
            Me.columnDistForeignTax.AllowDBNull = false
            Me.columnDistLocalTax.AllowDBNull = false
            Me.columnDistNonAllowExp.AllowDBNull = false
            Me.columnDistNonTaxableInc.AllowDBNull = false
            Me.columnUnitsBF.AllowDBNull = false
            Me.columnDistUnits.AllowDBNull = false
            Me.columnDistWTHTax.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row it returns
        ''' is detached and must still be added to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoUTFDistTrnRow() As BoUTFDistTrnRow
            Return CType(Me.NewRow,BoUTFDistTrnRow)
        End Function
        
        ''' <summary>
        ''' This is the factory hook the base NewRow uses. It makes every row this table creates a
        ''' BoUTFDistTrnRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoUTFDistTrnRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to expect, for example when it creates arrays of
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoUTFDistTrnRow)
        End Function
        
        ''' <summary>
        ''' Calls the base handler first, so the untyped RowChanged event fires before the typed
        ''' event does. The cast is valid because every row of this table comes from
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BoUTFDistTrnRowChanged(Me, New BoUTFDistTrnRowChangeEvent(CType(e.Row,BoUTFDistTrnRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed. An exception thrown by a handler of the typed event
        ''' propagates out of the edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BoUTFDistTrnRowChanging(Me, New BoUTFDistTrnRowChangeEvent(CType(e.Row,BoUTFDistTrnRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Forwards the completed deletion. At this point the row's state is Deleted, so handlers
        ''' reading its current values get a DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BoUTFDistTrnRowDeleted(Me, New BoUTFDistTrnRowChangeEvent(CType(e.Row,BoUTFDistTrnRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BoUTFDistTrnRowDeleting(Me, New BoUTFDistTrnRowChangeEvent(CType(e.Row,BoUTFDistTrnRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted.
        ''' No delete is then left for an adapter to send back to a data source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoUTFDistTrnRow(ByVal row As BoUTFDistTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table during XML serialization. The type it builds
        ''' accepts any schema-namespace content followed by a diffgram element, and it names the
        ''' dataset namespace and this table's type. It also makes sure the dataset's own schema
        ''' sits in the caller's schema set without being added twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance, used only to read the namespace and the serializable
            ' schema.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for unbounded, so any number of schema elements may appear,
            ' including none.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear at least once, and with no MaxOccurs set, at most
            ' once.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixes the namespace attribute to the dataset's namespace, so a reader can match the
            ' table back to its dataset.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoUTFDistTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is compared below with any schemas already registered under the
            ' same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Writes the dataset schema to s1 once; each candidate schema is then written
                    ' to s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 so every candidate is written from the start and not appended
                        ' after the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose byte lengths differ are skipped without a byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per step and stops at the first
                            ' differing pair or when s1 reaches its end. The empty body is
                            ' intended, because the condition does all the work.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The type is then returned
                            ' without adding dsSchema again, and the Finally block still closes
                            ' both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit from the Try, including the early Return, so both memory
                    ' streams are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from the set or when no registered schema
            ' matched. The dataset schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class fn_UTFSetProcessAccDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of fn_UTFSetProcessAccDateRow)
        
        ''' <summary>
        ''' Field for the table's only column. It is set by InitClass on new tables and by InitVars
        ''' on clones and deserialized tables.
        ''' </summary>
        Private columnqDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so the table is in its initializing state while
        ''' the column is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns. It is also the element name used for the
            ' table in XML.
            Me.TableName = "fn_UTFSetProcessAccDate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table without copying its columns or rows. The argument
        ''' must belong to a DataSet, because table.DataSet is read for every comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's values. Where they match, the new table keeps following its own dataset's
            ' settings.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from serialized data. InitVars then binds
        ''' qDate to the restored column, because InitClass is not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Exposes the column object itself, for example for Select expressions or column lookups,
        ''' not a row value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqDate
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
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
        ''' An index outside 0 to Count - 1 throws from Rows(index) before the cast runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As fn_UTFSetProcessAccDateRow
            Get
                Return CType(Me.Rows(index),fn_UTFSetProcessAccDateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the matching row-change overrides below, always
        ''' after the base handler has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_UTFSetProcessAccDateRowChanging As fn_UTFSetProcessAccDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_UTFSetProcessAccDateRowChanged As fn_UTFSetProcessAccDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_UTFSetProcessAccDateRowDeleting As fn_UTFSetProcessAccDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_UTFSetProcessAccDateRowDeleted As fn_UTFSetProcessAccDateRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row already created by Newfn_UTFSetProcessAccDateRow. Adding a row that already
        ''' belongs to a table raises an ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfn_UTFSetProcessAccDateRow(ByVal row As fn_UTFSetProcessAccDateRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call, and returns the row now attached to the
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfn_UTFSetProcessAccDateRow(ByVal qDate As Date) As fn_UTFSetProcessAccDateRow
            Dim rowfn_UTFSetProcessAccDateRow As fn_UTFSetProcessAccDateRow = CType(Me.NewRow,fn_UTFSetProcessAccDateRow)
            ' The array holds one value per column in InitClass order; here that is just qDate.
            Dim columnValuesArray() As Object = New Object() {qDate}
            ' The value is assigned while the row is still detached, before it joins the table.
            rowfn_UTFSetProcessAccDateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfn_UTFSetProcessAccDateRow)
            Return rowfn_UTFSetProcessAccDateRow
        End Function
        
        ''' <summary>
        ''' Same pattern as the other table's Clone: the base copies the column and the field is
        ''' rebound by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fn_UTFSetProcessAccDateDataTable = CType(MyBase.Clone,fn_UTFSetProcessAccDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fn_UTFSetProcessAccDateDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the field to the existing column named qDate. If there is no such column, the
        ''' field stays Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqDate = MyBase.Columns("qDate")
        End Sub
        
        ''' <summary>
        ''' Creates the single Date column for a newly constructed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqDate = New Global.System.Data.DataColumn("qDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDate)
            ' After this, later edits of qDate through the row are refused. The Add overload above
            ' sets the value on the detached row before adding it.
            Me.columnqDate.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row. It must be passed to Addfn_UTFSetProcessAccDateRow to
        ''' become part of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfn_UTFSetProcessAccDateRow() As fn_UTFSetProcessAccDateRow
            Return CType(Me.NewRow,fn_UTFSetProcessAccDateRow)
        End Function
        
        ''' <summary>
        ''' Factory hook used by NewRow, so every row in this table is a fn_UTFSetProcessAccDateRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fn_UTFSetProcessAccDateRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives the base table the typed row class for its row-type handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fn_UTFSetProcessAccDateRow)
        End Function
        
        ''' <summary>
        ''' Re-raises the base notification with the row cast to its typed class, after the untyped
        ''' event has fired.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fn_UTFSetProcessAccDateRowChanged(Me, New fn_UTFSetProcessAccDateRowChangeEvent(CType(e.Row,fn_UTFSetProcessAccDateRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change commits. An exception from a handler aborts the edit in
        ''' progress.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent fn_UTFSetProcessAccDateRowChanging(Me, New fn_UTFSetProcessAccDateRowChangeEvent(CType(e.Row,fn_UTFSetProcessAccDateRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Forwards completed deletions. The deleted row's current values can no longer be read by
        ''' handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fn_UTFSetProcessAccDateRowDeleted(Me, New fn_UTFSetProcessAccDateRowChangeEvent(CType(e.Row,fn_UTFSetProcessAccDateRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
