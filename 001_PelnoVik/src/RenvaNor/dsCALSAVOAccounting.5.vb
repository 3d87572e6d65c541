' Part of a typed ADO.NET DataSet: a schema-provider function for one table, and a typed table for
' a seven-column map library keyed on the pair (qPrefix, qGLMapLib). The public constructor builds
' the columns and key constraint through InitClass inside BeginInit/EndInit. Deserialization and
' Clone take the other path: InitVars rebinds the cached column fields by name to columns that
' already exist. Rows are produced through NewRowFromBuilder as the typed row class, which is what
' lets the Add, Find, indexer and event members cast DataRow values to that type. The four row
' events are raised only after the base handlers have run, and only when something has subscribed.
Namespace RenvaNor
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Class pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
        
        ''' <summary>
        ''' Builds the XML schema type that stands for this table as a sequence of two wildcards,
        ''' with fixed attributes naming the DataSet namespace and the table type. It also adds the
        ''' DataSet's own schema to xs, unless a byte-for-byte identical schema is already
        ''' registered under the same target namespace. That check stops repeated calls from adding
        ''' the same schema to the set twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is needed only to read its Namespace and its serializable
            ' schema; it holds no rows.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more inline XSD elements. Lax processing validates
            ' them only where a matching schema happens to be known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires the diffgram element: MinOccurs is 1 and MaxOccurs
            ' keeps its default of 1, so exactly one must appear.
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
            attribute2.FixedValue = "pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is what gets compared and, if needed, added. Its TargetNamespace
            ' selects which existing schemas in xs are candidates.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs holds nothing under that namespace, no comparison is needed and control
            ' falls straight through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once. Each candidate is then rewritten into s2, which
                    ' SetLength(0) empties first so that bytes from the previous candidate cannot
                    ' be left over.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap filter; schemas whose serialized sizes differ
                        ' are skipped without any byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together while bytes match, stopping at the
                            ' end of s1 or just after the first mismatch. For example, with two
                            ' 120-byte streams that differ at index 49, ReadByte leaves
                            ' s1.Position at 50, not 120.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equal to Length means every byte matched, so an identical
                            ' schema is already present. The type is returned without adding a
                            ' duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early Return as well as on any
                    ' exception thrown by Write or the enumeration.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema shares the namespace or none matched byte for byte. Either
            ' way the DataSet schema is added once.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Class BoAAAGLMapLibraryCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAGLMapLibraryCalsavoRow)
        
        ''' <summary>
        ''' Cached references to this table's columns, used by the Column properties. InitClass sets
        ''' them for a new table; InitVars resets them after deserialization or cloning.
        ''' </summary>
        Private columnqGLMapLib As Global.System.Data.DataColumn
        
        Private columnqPrefix As Global.System.Data.DataColumn
        
        Private columnGLMapLibDesc As Global.System.Data.DataColumn
        
        Private columnGLPurpose As Global.System.Data.DataColumn
        
        Private columnGLType As Global.System.Data.DataColumn
        
        Private columnControlCode As Global.System.Data.DataColumn
        
        Private columnCashFlag As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The column and constraint setup in InitClass is wrapped in BeginInit/EndInit, so it
            ' runs as table initialization rather than as ordinary edits.
            MyBase.New
            Me.TableName = "BoAAAGLMapLibraryCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, that is, by culture name.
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
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qGLMapLibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqGLMapLib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLMapLibDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLMapLibDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLPurposeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLPurpose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControlCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designers by Browsable(false); the value is simply the number of rows in
        ''' Rows, including rows marked Deleted that are still in the collection.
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
        ''' Zero-based positional access; an index outside 0 to Count-1 makes Rows throw. The cast
        ''' holds because rows are created through NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAGLMapLibraryCalsavoRow
            Get
                Return CType(Me.Rows(index),BoAAAGLMapLibraryCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised from the OnRow overrides below and carry the row already
        ''' cast to the typed row class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGLMapLibraryCalsavoRowChanging As BoAAAGLMapLibraryCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGLMapLibraryCalsavoRowChanged As BoAAAGLMapLibraryCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGLMapLibraryCalsavoRowDeleting As BoAAAGLMapLibraryCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGLMapLibraryCalsavoRowDeleted As BoAAAGLMapLibraryCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAGLMapLibraryCalsavoRow(ByVal row As BoAAAGLMapLibraryCalsavoRow)
            ' The row must come from this table's NewBoAAAGLMapLibraryCalsavoRow and must not
            ' already be attached; a key pair that duplicates an existing row makes Add throw a
            ' ConstraintException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAGLMapLibraryCalsavoRow(ByVal qGLMapLib As String, ByVal qPrefix As String, ByVal GLMapLibDesc As String, ByVal GLPurpose As String, ByVal GLType As String, ByVal ControlCode As String, ByVal CashFlag As Short) As BoAAAGLMapLibraryCalsavoRow
            Dim rowBoAAAGLMapLibraryCalsavoRow As BoAAAGLMapLibraryCalsavoRow = CType(Me.NewRow,BoAAAGLMapLibraryCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qGLMapLib, qPrefix, GLMapLibDesc, GLPurpose, GLType, ControlCode, CashFlag}
            rowBoAAAGLMapLibraryCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoAAAGLMapLibraryCalsavoRow)
            Return rowBoAAAGLMapLibraryCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqPrefixqGLMapLib(ByVal qPrefix As String, ByVal qGLMapLib As String) As BoAAAGLMapLibraryCalsavoRow
            ' Rows.Find relies on the primary key set in InitClass, whose column order is qPrefix
            ' then qGLMapLib; the key array must use that same order. The result is Nothing when
            ' no row has that pair.
            Return CType(Me.Rows.Find(New Object() {qPrefix, qGLMapLib}),BoAAAGLMapLibraryCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the table's structure into the instance made by
            ' CreateInstance. InitVars then makes the clone's cached fields refer to the clone's
            ' own columns rather than to this table's.
            Dim cln As BoAAAGLMapLibraryCalsavoDataTable = CType(MyBase.Clone,BoAAAGLMapLibraryCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by base DataTable operations such as Clone, so that they receive this typed
            ' table instead of a plain DataTable.
            Return New BoAAAGLMapLibraryCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups are by column name; a name that is not present leaves its field as Nothing,
            ' and the matching Column property then returns Nothing.
            Me.columnqGLMapLib = MyBase.Columns("qGLMapLib")
            Me.columnqPrefix = MyBase.Columns("qPrefix")
            Me.columnGLMapLibDesc = MyBase.Columns("GLMapLibDesc")
            Me.columnGLPurpose = MyBase.Columns("GLPurpose")
            Me.columnGLType = MyBase.Columns("GLType")
            Me.columnControlCode = MyBase.Columns("ControlCode")
            Me.columnCashFlag = MyBase.Columns("CashFlag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here fixes the ItemArray positions used by
            ' AddBoAAAGLMapLibraryCalsavoRow.
            Me.columnqGLMapLib = New Global.System.Data.DataColumn("qGLMapLib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqGLMapLib)
            Me.columnqPrefix = New Global.System.Data.DataColumn("qPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqPrefix)
            Me.columnGLMapLibDesc = New Global.System.Data.DataColumn("GLMapLibDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLMapLibDesc)
            Me.columnGLPurpose = New Global.System.Data.DataColumn("GLPurpose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLPurpose)
            Me.columnGLType = New Global.System.Data.DataColumn("GLType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLType)
            Me.columnControlCode = New Global.System.Data.DataColumn("ControlCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlCode)
            Me.columnCashFlag = New Global.System.Data.DataColumn("CashFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashFlag)
            ' The final True makes this constraint the table's primary key, which is what
            ' FindByqPrefixqGLMapLib needs. The key is composite: ("A","100") and ("B","100") can
            ' both exist, but a second ("A","100") is rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqPrefix, Me.columnqGLMapLib}, true))
            Me.columnqGLMapLib.AllowDBNull = false
            Me.columnqGLMapLib.MaxLength = 6
            Me.columnqPrefix.AllowDBNull = false
            Me.columnqPrefix.MaxLength = 20
            Me.columnGLMapLibDesc.AllowDBNull = false
            Me.columnGLMapLibDesc.MaxLength = 100
            Me.columnGLPurpose.AllowDBNull = false
            Me.columnGLPurpose.MaxLength = 20
            Me.columnGLType.AllowDBNull = false
            Me.columnGLType.MaxLength = 5
            ' ControlCode is the only column left nullable; the other six have AllowDBNull false.
            Me.columnControlCode.MaxLength = 6
            ' CashFlag holds a Short and is required, so every row must carry a value for it.
            Me.columnCashFlag.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAGLMapLibraryCalsavoRow() As BoAAAGLMapLibraryCalsavoRow
            ' The row is created detached. It takes part in constraints and events only after it
            ' is passed to AddBoAAAGLMapLibraryCalsavoRow.
            Return CType(Me.NewRow,BoAAAGLMapLibraryCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a BoAAAGLMapLibraryCalsavoRow. The casts in the row
            ' event handlers rely on this.
            Return New BoAAAGLMapLibraryCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table, matching what NewRowFromBuilder
            ' returns.
            Return GetType(BoAAAGLMapLibraryCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first so that generic RowChanged subscribers are notified before the
            ' typed event fires; the null check skips building event arguments when nobody has
            ' subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAAGLMapLibraryCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAGLMapLibraryCalsavoRowChanged(Me, New BoAAAGLMapLibraryCalsavoRowChangeEvent(CType(e.Row,BoAAAGLMapLibraryCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a change is committed, so a handler that throws here can stop the
            ' change from being applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAGLMapLibraryCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAGLMapLibraryCalsavoRowChanging(Me, New BoAAAGLMapLibraryCalsavoRowChangeEvent(CType(e.Row,BoAAAGLMapLibraryCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is marked Deleted, and a handler that reads its current field
            ' values will get an exception; only the original version remains readable.
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAGLMapLibraryCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAGLMapLibraryCalsavoRowDeleted(Me, New BoAAAGLMapLibraryCalsavoRowChangeEvent(CType(e.Row,BoAAAGLMapLibraryCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the deletion takes effect, while the row's values can still be read
            ' normally.
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAGLMapLibraryCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAGLMapLibraryCalsavoRowDeleting(Me, New BoAAAGLMapLibraryCalsavoRowChangeEvent(CType(e.Row,BoAAAGLMapLibraryCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAGLMapLibraryCalsavoRow(ByVal row As BoAAAGLMapLibraryCalsavoRow)
            ' Rows.Remove takes the row out of the collection immediately. Row.Delete, by
            ' contrast, only marks it Deleted, so a later update step could still see the
            ' deletion.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
