' Holds two parts of a typed DataSet: the XML schema provider for one table type, and a typed
' table of settle-leg records whose key is a pair of codes. InitClass builds the table's five
' columns, its composite primary key and its column limits, and stores the columns in fields.
' InitVars binds those fields again by name after cloning or deserialization. The OnRow overrides
' pass the base table's row events on as typed events. Both GetTypedTableSchema functions build
' the same complex type and add the data set's schema to the caller's set only when a byte
' comparison finds no match among the schemas already registered for its namespace.
Option Strict Off
Option Explicit On

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pBoAAAPHMSettLegSelectByCPCodeDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAPHMSettLegSelectByCPCodeRow)
            
            ''' <summary>
            ''' Describes this table type for XML serialization in the same way as
            ''' BoAAAPHMSettleLegCalsavoDataTable, and registers the data set's schema in xs unless an
            ''' identical one is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned type has, in order, an optional and unbounded wildcard for XML
                ' Schema elements and then a required wildcard in the diffgram namespace, both
                ' checked laxly, plus two fixed attributes.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new data set instance is made only to read its Namespace and its serializable
                ' schema; it is not returned or kept.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows zero or more inline schema
                ' elements with no practical upper bound.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one
                ' diffgram element after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pBoAAAPHMSettLegSelectByCPCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema set can hold several schemas for one target namespace, so finding the
                ' namespace is not enough; each registered schema is compared with this one before
                ' anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The data set schema is written once into s1, and each candidate is
                        ' written again into s2. SetLength(0) empties s2 first, so bytes from a
                        ' longer earlier candidate cannot remain.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only candidates of the same byte length are read. For example, if s1
                            ' holds 900 bytes and a candidate writes 880, that candidate is
                            ' skipped without reading.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are rewound and read in step until a byte pair
                                ' differs or s1 is used up. For "abc" against "abc", three pairs
                                ' match and Position reaches 3; for "abc" against "xbc", the first
                                ' pair differs and Position stops at 1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned and xs is left unchanged. Calling this again with the
                                ' same set therefore does not register the schema twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit: an early return
                        ' from inside the loop, an exception, or falling through after no match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from xs or when no candidate matched. The
                ' schema is added to the set, and the same complex type is returned as in the
                ' early-return path.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class BoAAAPHMSettleLegCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAPHMSettleLegCalsavoRow)
            
            ''' <summary>
            ''' InitClass sets these column fields when a table is built, and InitVars sets them
            ''' again after Clone or deserialization. The Column properties below return them
            ''' without a name lookup.
            ''' </summary>
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnSettleLeg As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table with its full schema. BeginInit and EndInit wrap InitClass, so
            ''' the columns, the key constraint and the column limits are applied as one
            ''' initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAPHMSettleLegCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but no columns or rows. The
            ''' source table must belong to a data set, because table.DataSet is read on each
            ''' comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source differs
                ' from its data set, so settings the source inherits stay inherited here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two cultures with the same name,
                ' such as "en-US" and "en-US", count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whatever their values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the serialized table, including its columns. InitVars
            ''' then binds the column fields to those restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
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
            Public ReadOnly Property SettleLegColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleLeg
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
            ''' Mirrors Rows.Count; Browsable(false) hides it from property browsers.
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
            ''' Casts the base row at index to the typed row. An index outside 0 to Count-1 raises
            ''' the exception that Rows itself throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAPHMSettleLegCalsavoRow
                Get
                    Return CType(Me.Rows(index),BoAAAPHMSettleLegCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised by the OnRow overrides below, each after the
            ''' matching base handler has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMSettleLegCalsavoRowChanging As BoAAAPHMSettleLegCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMSettleLegCalsavoRowChanged As BoAAAPHMSettleLegCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMSettleLegCalsavoRowDeleting As BoAAAPHMSettleLegCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMSettleLegCalsavoRowDeleted As BoAAAPHMSettleLegCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAPHMSettleLegCalsavoRow(ByVal row As BoAAAPHMSettleLegCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from values given in column order. qTrnCode starts as Nothing and is
            ''' filled from the parent row only when a parent is passed. InitClass marks qTrnCode as
            ''' not allowing nulls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAPHMSettleLegCalsavoRow(ByVal qCPCode As String, ByVal parentpBoAAAPHMSettLegSelectByCPCodeRowByFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo As pBoAAAPHMSettLegSelectByCPCodeRow, ByVal SettleLeg As Short, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAAPHMSettleLegCalsavoRow
                Dim rowBoAAAPHMSettleLegCalsavoRow As BoAAAPHMSettleLegCalsavoRow = CType(Me.NewRow,BoAAAPHMSettleLegCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qCPCode, Nothing, SettleLeg, KeyInDate, KeyInBy}
                If (Not (parentpBoAAAPHMSettLegSelectByCPCodeRowByFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo) Is Nothing) Then
                    ' Reads the parent's item 1 by position, so the result depends on the column
                    ' order of the parent's table.
                    columnValuesArray(1) = parentpBoAAAPHMSettLegSelectByCPCodeRowByFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo(1)
                End If
                ' Assigning ItemArray sets all five values at once, in the same order as the
                ' columns that InitClass adds.
                rowBoAAAPHMSettleLegCalsavoRow.ItemArray = columnValuesArray
                ' Adding the row puts it under the InitClass constraints. A second row with the
                ' same qCPCode and qTrnCode pair is rejected as a duplicate key.
                Me.Rows.Add(rowBoAAAPHMSettleLegCalsavoRow)
                Return rowBoAAAPHMSettleLegCalsavoRow
            End Function
            
            ''' <summary>
            ''' Searches by primary key, so the array must list qCPCode then qTrnCode, the key's
            ''' column order. Returns Nothing when no row matches; for example, ("C1","01") finds
            ''' only the row holding exactly those two values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCPCodeqTrnCode(ByVal qCPCode As String, ByVal qTrnCode As String) As BoAAAPHMSettleLegCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qCPCode, qTrnCode}),BoAAAPHMSettleLegCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure into a table made by CreateInstance. InitVars
            ''' then binds the clone's column fields by name to the clone's own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As BoAAAPHMSettleLegCalsavoDataTable = CType(MyBase.Clone,BoAAAPHMSettleLegCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returns an empty table of this type, so base operations that make new tables
                ' produce this class rather than a plain DataTable.
                Return New BoAAAPHMSettleLegCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Finds the columns by name. A name that is absent from Columns leaves its field as
            ''' Nothing, and the matching Column property then returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnSettleLeg = MyBase.Columns("SettleLeg")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Defines five columns in a fixed order. The positional arrays in
            ''' AddBoAAAPHMSettleLegCalsavoRow and FindByqCPCodeqTrnCode depend on that order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnSettleLeg = New Global.System.Data.DataColumn("SettleLeg", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleLeg)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final argument, true, makes the unique constraint on qCPCode and qTrnCode
                ' the primary key. Rows.Find depends on that key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCPCode, Me.columnqTrnCode}, true))
                ' None of the five columns accept nulls. MaxLength limits qCPCode to 20
                ' characters, qTrnCode to 2 and KeyInBy to 50; SettleLeg and KeyInDate have no
                ' length limit.
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnSettleLeg.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that carries this table's schema. It joins the table
            ''' only when it is passed to AddBoAAAPHMSettleLegCalsavoRow or Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAPHMSettleLegCalsavoRow() As BoAAAPHMSettleLegCalsavoRow
                Return CType(Me.NewRow,BoAAAPHMSettleLegCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Together with GetRowType, this makes every row created by this table a
                ' BoAAAPHMSettleLegCalsavoRow.
                Return New BoAAAPHMSettleLegCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it builds arrays of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoAAAPHMSettleLegCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first. The typed event is raised only when at least one
            ''' handler is attached, so no event-args object is built otherwise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.BoAAAPHMSettleLegCalsavoRowChangedEvent) Is Nothing) Then
                    ' The cast succeeds because rows belonging to this table are built by
                    ' NewRowFromBuilder as typed rows.
                    RaiseEvent BoAAAPHMSettleLegCalsavoRowChanged(Me, New BoAAAPHMSettleLegCalsavoRowChangeEvent(CType(e.Row,BoAAAPHMSettleLegCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is applied, with the same order as above: the base handler
            ''' first, then the typed event if a handler exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAPHMSettleLegCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMSettleLegCalsavoRowChanging(Me, New BoAAAPHMSettleLegCalsavoRowChangeEvent(CType(e.Row,BoAAAPHMSettleLegCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted; e.Row is the deleted row itself, passed on with its
            ''' action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAPHMSettleLegCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMSettleLegCalsavoRowDeleted(Me, New BoAAAPHMSettleLegCalsavoRowChangeEvent(CType(e.Row,BoAAAPHMSettleLegCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a row is deleted, after the base OnRowDeleting has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAPHMSettleLegCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMSettleLegCalsavoRowDeleting(Me, New BoAAAPHMSettleLegCalsavoRowChangeEvent(CType(e.Row,BoAAAPHMSettleLegCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once, rather than marking it
            ''' Deleted. A row removed this way is not reported as a pending deletion by GetChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAPHMSettleLegCalsavoRow(ByVal row As BoAAAPHMSettleLegCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XmlSchemaProviderAttribute on this class names this function as its XML schema
            ''' source. It builds the same type as the function above, with this class's name as
            ''' tableTypeName.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed tableTypeName is the only value that differs from the other
                ' GetTypedTableSchema.
                attribute2.FixedValue = "BoAAAPHMSettleLegCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' As above, a namespace already in the set may hold other schemas, so each one
                ' registered under it is written out and compared before the schema is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of unequal length are never compared byte by byte; s2 is
                            ' emptied for the next candidate on each pass.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing pair or at the end of s1. Reaching
                                ' the end counts as a match, and the type is returned without
                                ' changing xs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path, including the early return from
                        ' inside the comparison loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs only when no registered schema matched, so this data set schema is added at
                ' most once per call.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
