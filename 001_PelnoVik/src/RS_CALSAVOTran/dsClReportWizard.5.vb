' Holds part of the typed DataSet behind the report wizard: the rest of one table class for dated,
' per-stock numeric history values, plus three typed row classes that expose table columns as
' properties. The table class defines its six columns and a three-column primary key in InitClass,
' creates rows through NewRowFromBuilder so that every row is its typed row class, and forwards
' the base DataTable row events to its own typed events. InitVars must run after InitClass or
' Clone so that the cached column fields point at the columns that table really owns. Each row
' class caches its owning table once in its constructor and reads and writes values through that
' table's column objects. Nullable columns throw StrongTypingException when read while DBNull, so
' callers test IsXxxNull first. Option Strict Off lets implicit narrowing and late-bound calls
' compile in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace RS_CALSAVOTran
    
    Partial Public Class dsClReportWizard
        Inherits DataSet
        
        Partial Public Class tmpBloombergDataHstDataTable
            Inherits TypedTableBase(Of tmpBloombergDataHstRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the base DataTable has finished its own RowDeleted
            ''' processing, and only when at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tmpBloombergDataHstRowDeleted As tmpBloombergDataHstRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built earlier by NewtmpBloombergDataHstRow. The DataRowCollection throws
            ''' if the row belongs to another table, if a non-nullable column still holds DBNull, or
            ''' if the key triple duplicates an existing row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddtmpBloombergDataHstRow(ByVal row As tmpBloombergDataHstRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call, so the key and not-null rules are
            ''' checked at once and a failing row is never added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddtmpBloombergDataHstRow(ByVal Category As String, ByVal HistoryDate As Date, ByVal qStockCode As String, ByVal Value As Double, ByVal KeyInBy As String, ByVal KeyInDate As Date) As tmpBloombergDataHstRow
                Dim rowtmpBloombergDataHstRow As tmpBloombergDataHstRow = CType(Me.NewRow,tmpBloombergDataHstRow)
                ' The order must match the column order set up in InitClass (Category,
                ' HistoryDate, qStockCode, Value, KeyInBy, KeyInDate), because ItemArray assigns
                ' by position and not by name. If two arguments are swapped, the values land in
                ' the wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {Category, HistoryDate, qStockCode, Value, KeyInBy, KeyInDate}
                rowtmpBloombergDataHstRow.ItemArray = columnValuesArray
                ' Adding a second row with the same Category, HistoryDate and qStockCode as an
                ' existing row throws ConstraintException here. For example, ("A", same date,
                ' "S1") conflicts with an existing ("A", same date, "S1"), while ("A", same date,
                ' "S2") does not.
                Me.Rows.Add(rowtmpBloombergDataHstRow)
                Return rowtmpBloombergDataHstRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by the primary key that the constraint in InitClass defines. The
            ''' arguments must follow the key's column order, and the method returns Nothing when no
            ''' row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByCategoryHistoryDateqStockCode(ByVal Category As String, ByVal HistoryDate As Date, ByVal qStockCode As String) As tmpBloombergDataHstRow
                Return CType(Me.Rows.Find(New Object() {Category, HistoryDate, qStockCode}),tmpBloombergDataHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance obtained from
                ' CreateInstance, so the cast to this class holds.
                Dim cln As tmpBloombergDataHstDataTable = CType(MyBase.Clone,tmpBloombergDataHstDataTable)
                ' Looks each column up by name in the clone, so the clone's typed column fields
                ' refer to its own Columns collection.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base DataTable calls this whenever it needs a new empty table of the same
                ' kind, for example in Clone. Returning the typed class is what keeps the cast in
                ' Clone valid.
                Return New tmpBloombergDataHstDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnCategory = MyBase.Columns("Category")
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnValue = MyBase.Columns("Value")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnCategory = New DataColumn("Category", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCategory)
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnValue = New DataColumn("Value", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValue)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final True makes this constraint the table's PrimaryKey as well as a
                ' uniqueness rule. That is what Rows.Find in FindByCategoryHistoryDateqStockCode
                ' searches, and it is what rejects duplicate key triples.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCategory, Me.columnHistoryDate, Me.columnqStockCode}, true))
                ' All six columns disallow DBNull, so every value must be set before the row is
                ' added. The string columns are also capped at 50, 50 and 20 characters
                ' respectively.
                Me.columnCategory.AllowDBNull = false
                Me.columnCategory.MaxLength = 50
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnValue.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewtmpBloombergDataHstRow() As tmpBloombergDataHstRow
                ' The row returned here is detached. It belongs to no collection, fires no row
                ' events and is not found by Find until it is passed to AddtmpBloombergDataHstRow.
                Return CType(Me.NewRow,tmpBloombergDataHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow routes through this factory, which is why the casts to the typed
                ' row elsewhere in this table always succeed.
                Return New tmpBloombergDataHstRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base DataTable which row class this table holds, so any typed row
                ' arrays it builds use that class.
                Return GetType(tmpBloombergDataHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs the ordinary DataTable RowChanged handlers first. The check
                ' on the hidden event backing field then skips building the typed argument when
                ' nobody listens to the typed event.
                MyBase.OnRowChanged(e)
                If (Not (Me.tmpBloombergDataHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent tmpBloombergDataHstRowChanged(Me, New tmpBloombergDataHstRowChangeEvent(CType(e.Row,tmpBloombergDataHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Fires before a change is applied to the row. An exception thrown from a handler
                ' propagates out of the operation that triggered it.
                MyBase.OnRowChanging(e)
                If (Not (Me.tmpBloombergDataHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent tmpBloombergDataHstRowChanging(Me, New tmpBloombergDataHstRowChangeEvent(CType(e.Row,tmpBloombergDataHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By this point the row is marked Deleted, so handlers can no longer read its
                ' current values without a DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.tmpBloombergDataHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent tmpBloombergDataHstRowDeleted(Me, New tmpBloombergDataHstRowChangeEvent(CType(e.Row,tmpBloombergDataHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the delete takes effect, while the row's current values can still
                ' be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.tmpBloombergDataHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent tmpBloombergDataHstRowDeleting(Me, New tmpBloombergDataHstRowChangeEvent(CType(e.Row,tmpBloombergDataHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovetmpBloombergDataHstRow(ByVal row As tmpBloombergDataHstRow)
                ' Rows.Remove detaches the row completely, unlike row.Delete, which leaves it in
                ' the Deleted state. A removed row therefore leaves no pending deletion behind,
                ' and the call throws if the row is not in this table.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance used only to read the namespace and the
                ' serializable schema.
                Dim ds As dsClReportWizard = New dsClReportWizard()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the XML Schema content
                ' optional and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes content from the DataSet diffgram namespace. MinOccurs
                ' 1 makes it required.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is expected, since MaxOccurs is left at its default
                ' of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "tmpBloombergDataHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' From here on the code adds the dataset's schema to the set only when no
                ' byte-identical schema with the same target namespace is already there.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the target namespace is new to the set, the comparison is skipped and the
                ' schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset's schema is serialized once into s1. Each candidate schema
                        ' is rewritten into s2 after truncating it, so leftover bytes from an
                        ' earlier candidate cannot affect the comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths cannot match, so the byte loop runs only for
                            ' candidates of the same serialized size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops at the first
                                ' differing byte or at the end of s1. With two 1200-byte streams
                                ' that first differ at index 37, the loop exits with Position 38,
                                ' so the candidate is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 with equal lengths means every byte
                                ' matched. The schema is already in the set, so the type is
                                ' returned without adding anything, and the Finally block still
                                ' closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no same-namespace schema matched byte
                ' for byte. A schema with the same namespace but different content is therefore
                ' added alongside the existing one.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _ReportWizardTreeRow
            Inherits DataRow
            
            ''' <summary>
            ''' Set once in the constructor. Every accessor uses it to reach the table's column
            ''' objects instead of looking columns up by name.
            ''' </summary>
            Private table_ReportWizardTree As _ReportWizardTreeDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor attaches the row to its table, so Me.Table is already the
                ' owning table when the cast on the next line runs.
                MyBase.New(rb)
                Me.table_ReportWizardTree = CType(Me.Table,_ReportWizardTreeDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_ID() As Integer
                Get
                    ' This getter has no try/catch, unlike the other properties of this row, so a
                    ' DBNull value here surfaces as a plain InvalidCastException.
                    Return CType(Me(Me.table_ReportWizardTree.AWT_IDColumn),Integer)
                End Get
                Set
                    Me(Me.table_ReportWizardTree.AWT_IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_Title() As String
                Get
                    Try 
                        ' Casting DBNull to String throws InvalidCastException, which is rethrown
                        ' as StrongTypingException naming the column. Call IsAWT_TitleNull first
                        ' to avoid it.
                        Return CType(Me(Me.table_ReportWizardTree.AWT_TitleColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AWT_Title' in table '_ReportWizardTree' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_ReportWizardTree.AWT_TitleColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_Icon() As Integer
                Get
                    Try 
                        ' Converting DBNull to Integer fails in the same way. Test IsAWT_IconNull
                        ' before reading.
                        Return CType(Me(Me.table_ReportWizardTree.AWT_IconColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AWT_Icon' in table '_ReportWizardTree' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing through this Integer setter stores 0, not DBNull. Use
                    ' SetAWT_IconNull to clear the value.
                    Me(Me.table_ReportWizardTree.AWT_IconColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_ToolTip() As String
                Get
                    Try 
                        Return CType(Me(Me.table_ReportWizardTree.AWT_ToolTipColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AWT_ToolTip' in table '_ReportWizardTree' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_ReportWizardTree.AWT_ToolTipColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_AWT_ID() As Integer
                Get
                    Try 
                        ' Same DBNull handling as the other nullable properties. Check
                        ' IsAWT_AWT_IDNull before reading.
                        Return CType(Me(Me.table_ReportWizardTree.AWT_AWT_IDColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AWT_AWT_ID' in table '_ReportWizardTree' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' As with AWT_Icon, Nothing becomes 0 on this Integer setter. Use
                    ' SetAWT_AWT_IDNull to store a null.
                    Me(Me.table_ReportWizardTree.AWT_AWT_IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AWT_AW_ID() As String
                Get
                    Try 
                        ' The value is read as String. DBNull leads to StrongTypingException, so
                        ' check IsAWT_AW_IDNull first.
                        Return CType(Me(Me.table_ReportWizardTree.AWT_AW_IDColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AWT_AW_ID' in table '_ReportWizardTree' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_ReportWizardTree.AWT_AW_IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAWT_TitleNull() As Boolean
                ' Each IsXxxNull / SetXxxNull pair below works on the same column as its property.
                ' The test is the guard to use before the property getter, and the setter is the
                ' only typed way to store DBNull.
                Return Me.IsNull(Me.table_ReportWizardTree.AWT_TitleColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAWT_TitleNull()
                ' Stores DBNull directly, which raises the same row change events as any other
                ' column assignment.
                Me(Me.table_ReportWizardTree.AWT_TitleColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAWT_IconNull() As Boolean
                ' Guard for the AWT_Icon getter, which throws when the column holds DBNull.
                Return Me.IsNull(Me.table_ReportWizardTree.AWT_IconColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAWT_IconNull()
                ' Clears the icon column. Assigning Nothing to the AWT_Icon property would store 0
                ' instead.
                Me(Me.table_ReportWizardTree.AWT_IconColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAWT_ToolTipNull() As Boolean
                ' Guard for the AWT_ToolTip getter.
                Return Me.IsNull(Me.table_ReportWizardTree.AWT_ToolTipColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAWT_ToolTipNull()
                ' Stores DBNull in the tooltip column.
                Me(Me.table_ReportWizardTree.AWT_ToolTipColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAWT_AWT_IDNull() As Boolean
                ' Guard for the AWT_AWT_ID getter.
                Return Me.IsNull(Me.table_ReportWizardTree.AWT_AWT_IDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAWT_AWT_IDNull()
                ' Clears AWT_AWT_ID. The Integer setter cannot do this, because Nothing converts
                ' to 0.
                Me(Me.table_ReportWizardTree.AWT_AWT_IDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAWT_AW_IDNull() As Boolean
                ' Guard for the AWT_AW_ID getter.
                Return Me.IsNull(Me.table_ReportWizardTree.AWT_AW_IDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAWT_AW_IDNull()
                ' Stores DBNull in AWT_AW_ID.
                Me(Me.table_ReportWizardTree.AWT_AW_IDColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIORptAttributeTypeCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached owning table, assigned in the constructor and used by all four properties.
            ''' </summary>
            Private tableaaDORDAVIORptAttributeTypeCalsavo As aaDORDAVIORptAttributeTypeCalsavoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Works because the base constructor has already bound the row to its table.
                Me.tableaaDORDAVIORptAttributeTypeCalsavo = CType(Me.Table,aaDORDAVIORptAttributeTypeCalsavoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptAttribute() As String
                Get
                    ' No try/catch on any getter in this class, so a DBNull value surfaces as
                    ' InvalidCastException rather than StrongTypingException.
                    Return CType(Me(Me.tableaaDORDAVIORptAttributeTypeCalsavo.qRptAttributeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptAttributeTypeCalsavo.qRptAttributeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptAttributeTypeCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptAttributeTypeCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' The value is converted to Date with CType, so a value that does not convert
                    ' fails here.
                    Return CType(Me(Me.tableaaDORDAVIORptAttributeTypeCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptAttributeTypeCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptAttributeTypeCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptAttributeTypeCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class paaDORDAVIORptWizardTemplateSaveGetListRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached owning table, used by every accessor of this row.
            ''' </summary>
            Private tablepaaDORDAVIORptWizardTemplateSaveGetList As paaDORDAVIORptWizardTemplateSaveGetListDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast relies on the row having been built by its own table's row factory.
                Me.tablepaaDORDAVIORptWizardTemplateSaveGetList = CType(Me.Table,paaDORDAVIORptWizardTemplateSaveGetListDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaRptName() As String
                Get
                    Try 
                        ' A DBNull name throws StrongTypingException. Check IsvaRptNameNull before
                        ' reading.
                        Return CType(Me(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.vaRptNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'vaRptName' in table 'paaDORDAVIORptWizardTemplateSaveGetList' is" & _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.vaRptNameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaRptTitle() As String
                Get
                    Try 
                        ' Same DBNull handling for the title column.
                        Return CType(Me(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.vaRptTitleColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'vaRptTitle' in table 'paaDORDAVIORptWizardTemplateSaveGetList' is" & _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.vaRptTitleColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptType() As String
                Get
                    Try 
                        ' Same DBNull handling for the report type column.
                        Return CType(Me(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.qRptTypeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qRptType' in table 'paaDORDAVIORptWizardTemplateSaveGetList' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.qRptTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaDesc() As String
                Get
                    Try 
                        ' Same DBNull handling for the description column.
                        Return CType(Me(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.vaDescColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'vaDesc' in table 'paaDORDAVIORptWizardTemplateSaveGetList' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.vaDescColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsvaRptNameNull() As Boolean
                ' Guard to call before the vaRptName getter.
                Return Me.IsNull(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.vaRptNameColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetvaRptNameNull()
                ' Stores DBNull in vaRptName, after which IsvaRptNameNull returns True and the
                ' vaRptName getter throws.
                Me(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.vaRptNameColumn) = System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
