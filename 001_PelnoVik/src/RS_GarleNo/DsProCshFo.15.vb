' Defines typed DataTable classes nested in the DsProCshFo DataSet.
' FoCshBufferSettingCalsavoDataTable builds five columns in InitClass, with qFundCode as a unique
' key. It keeps one field per column, and InitVars rebinds those fields by name after cloning or
' deserialization. Callers create rows through NewRow, add them, look them up by qFundCode and
' receive typed change events forwarded from the base table's row hooks. Its shared
' GetTypedTableSchema supplies the XML schema type and adds the DataSet schema to the given set
' only when no byte-identical copy is already there.
' sp_GenCashProjectionSummaryTotalSumSameDateDataTable follows the same construction pattern with
' its own five column fields and four typed row events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_GarleNo
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class FoCshBufferSettingCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoCshBufferSettingCalsavoRow)
        
        ''' <summary>
        ''' Column fields are cached so the typed accessors avoid a name lookup on each access.
        ''' InitClass sets them when the table is built from scratch, and InitVars sets them when
        ''' the columns already exist (clone or deserialization).
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnBufferPercentage As Global.System.Data.DataColumn
        
        Private columnBufferAbsolute As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The base DataTable is created empty. The name is set before InitClass so the schema
            ' is built under the table's final name.
            MyBase.New
            Me.TableName = "FoCshBufferSettingCalsavo"
            ' InitClass adds the columns and the key constraint between BeginInit and EndInit, so
            ' the table's setup is completed as a single initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value. When they match, the new table is left to inherit them from
            ' whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BufferPercentageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBufferPercentage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BufferAbsoluteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBufferAbsolute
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
        ''' Browsable(false) hides this row count from designer property grids; at run time it is
        ''' simply Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoCshBufferSettingCalsavoRow
            Get
                ' An index outside 0 to Count-1 throws from the Rows collection. The cast succeeds
                ' because NewRowFromBuilder makes every row of this table the typed row class.
                Return CType(Me.Rows(index),FoCshBufferSettingCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Subscribers to these four events receive the typed row and the DataRowAction. They are
        ''' raised only from the OnRow* overrides further down.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoCshBufferSettingCalsavoRowChanging As FoCshBufferSettingCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoCshBufferSettingCalsavoRowChanged As FoCshBufferSettingCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoCshBufferSettingCalsavoRowDeleting As FoCshBufferSettingCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoCshBufferSettingCalsavoRowDeleted As FoCshBufferSettingCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoCshBufferSettingCalsavoRow(ByVal row As FoCshBufferSettingCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFoCshBufferSettingCalsavoRow(ByVal qFundCode As String, ByVal BufferPercentage As Double, ByVal BufferAbsolute As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoCshBufferSettingCalsavoRow
            Dim rowFoCshBufferSettingCalsavoRow As FoCshBufferSettingCalsavoRow = CType(Me.NewRow,FoCshBufferSettingCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, BufferPercentage, BufferAbsolute, KeyInDate, KeyInBy}
            rowFoCshBufferSettingCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoCshBufferSettingCalsavoRow)
            Return rowFoCshBufferSettingCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCode(ByVal qFundCode As String) As FoCshBufferSettingCalsavoRow
            ' Rows.Find searches the primary key, which InitClass sets to qFundCode alone, so the
            ' key array has exactly one element. It returns Nothing when no row has that code.
            Return CType(Me.Rows.Find(New Object() {qFundCode}),FoCshBufferSettingCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema by calling CreateInstance, so the result is this
            ' typed class. InitVars then points the column fields at the clone's own columns
            ' instead of the original's.
            Dim cln As FoCshBufferSettingCalsavoDataTable = CType(MyBase.Clone,FoCshBufferSettingCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base class whenever it needs a fresh empty table of the same kind, for
            ' example from Clone. Returning the typed class keeps the casts on cloned tables
            ' valid.
            Return New FoCshBufferSettingCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so renaming a column in InitClass needs the same
            ' change here. A name that is not found leaves the field Nothing rather than raising
            ' an error.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnBufferPercentage = MyBase.Columns("BufferPercentage")
            Me.columnBufferAbsolute = MyBase.Columns("BufferAbsolute")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes their ordinal positions. The value
            ' array in AddFoCshBufferSettingCalsavoRow is laid out in the same order.
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnBufferPercentage = New Global.System.Data.DataColumn("BufferPercentage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBufferPercentage)
            Me.columnBufferAbsolute = New Global.System.Data.DataColumn("BufferAbsolute", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBufferAbsolute)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True marks this constraint as the primary key. FindByqFundCode relies on
            ' it, because Rows.Find needs a primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode}, true))
            ' Every column rejects DBNull, so a row from NewFoCshBufferSettingCalsavoRow must have
            ' all five values set before it is added.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.Unique = true
            ' MaxLength applies only to the two String columns: 15 characters for qFundCode and 50
            ' for KeyInBy. Longer values are rejected when assigned.
            Me.columnqFundCode.MaxLength = 15
            Me.columnBufferPercentage.AllowDBNull = false
            Me.columnBufferAbsolute.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoCshBufferSettingCalsavoRow() As FoCshBufferSettingCalsavoRow
            ' The returned row is detached and holds no values. It joins the table only through
            ' AddFoCshBufferSettingCalsavoRow or Rows.Add.
            Return CType(Me.NewRow,FoCshBufferSettingCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this hook, so every row the table creates is the typed row class that
            ' the typed accessors cast to.
            Return New FoCshBufferSettingCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Gives the base table the row type to use when it builds arrays of rows.
            Return GetType(FoCshBufferSettingCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so the table's plain RowChanged event fires before the
            ' typed one. The typed event is raised only when it has at least one subscriber.
            MyBase.OnRowChanged(e)
            If (Not (Me.FoCshBufferSettingCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent FoCshBufferSettingCalsavoRowChanged(Me, New FoCshBufferSettingCalsavoRowChangeEvent(CType(e.Row,FoCshBufferSettingCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged. A handler that throws here stops the pending change,
            ' since the base raises Changing before the change is applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.FoCshBufferSettingCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent FoCshBufferSettingCalsavoRowChanging(Me, New FoCshBufferSettingCalsavoRowChangeEvent(CType(e.Row,FoCshBufferSettingCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state. Handlers should not read its current
            ' values, although its original values can still be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoCshBufferSettingCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoCshBufferSettingCalsavoRowDeleted(Me, New FoCshBufferSettingCalsavoRowChangeEvent(CType(e.Row,FoCshBufferSettingCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised while the row can still be read, before it is marked as deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoCshBufferSettingCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoCshBufferSettingCalsavoRowDeleting(Me, New FoCshBufferSettingCalsavoRowChangeEvent(CType(e.Row,FoCshBufferSettingCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoCshBufferSettingCalsavoRow(ByVal row As FoCshBufferSettingCalsavoRow)
            ' Rows.Remove deletes the row and accepts that change at once, so no pending deletion
            ' is left for a later database update. Use the row's Delete method when the deletion
            ' must still be saved.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProCshFo = New DsProCshFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded MaxOccurs in the schema object model.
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
            attribute2.FixedValue = "FoCshBufferSettingCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full DataSet schema is added to the set only once. Calling this twice with the
            ' same set adds it on the first call, and on the second call it finds the identical
            ' copy and returns early.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Each schema already registered under the same target namespace is written to
                    ' s2 and compared with s1, first by length and then byte by byte.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so a longer earlier
                        ' schema cannot leave trailing bytes that upset the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances through both streams together until the end or the first
                            ' differing byte. Reaching the end of s1 means every byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A byte-identical schema is already registered, so nothing is
                                ' added. The Finally block still closes both streams on this early
                                ' return.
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
            ' Reached when the set has no schema for the target namespace or none of them matched
            ' byte for byte. In either case the DataSet schema is added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GenCashProjectionSummaryTotalSumSameDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GenCashProjectionSummaryTotalSumSameDateRow)
        
        ''' <summary>
        ''' Field-per-column cache, set by InitClass when the table is built and rebound by InitVars
        ''' after cloning or deserialization.
        ''' </summary>
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnStockCurrency As Global.System.Data.DataColumn
        
        Private columnSetDate As Global.System.Data.DataColumn
        
        Private columnTotalSum As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass runs, and column setup happens between
            ' BeginInit and EndInit, as in FoCshBufferSettingCalsavoDataTable.
            Me.TableName = "sp_GenCashProjectionSummaryTotalSumSameDate"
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
            ' The base constructor restores the data, and InitVars rebinds the column fields so
            ' the accessors below are not Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SetDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Row count, hidden from designer property grids by Browsable(false).
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenCashProjectionSummaryTotalSumSameDateRow
            Get
                ' An index out of range throws from the Rows collection. The cast assumes every
                ' row in the table is the typed row class.
                Return CType(Me.Rows(index),sp_GenCashProjectionSummaryTotalSumSameDateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed versions of the table's four row events. Subscribers receive the typed row
        ''' together with the action being performed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenCashProjectionSummaryTotalSumSameDateRowChanging As sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenCashProjectionSummaryTotalSumSameDateRowChanged As sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenCashProjectionSummaryTotalSumSameDateRowDeleting As sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenCashProjectionSummaryTotalSumSameDateRowDeleted As sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
