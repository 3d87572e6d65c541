' Defines two typed tables nested inside the DsProGenFo DataSet, each keeping private fields that
' point at its columns and exposing them through read-only properties. The first table,
' FoCTMMapStockPdfDataTable, holds five required columns with qExtCode as a unique primary key.
' Its public constructor builds the columns in InitClass, while deserialization and Clone rebind
' the column fields by name through InitVars. Base-table row notifications are re-raised as typed
' events, and GetTypedTableSchema adds the DataSet schema to a caller's schema set unless a
' matching copy is already there. The second table, LorvoVexPositionMstHst_OverviewDataTable,
' declares ten column fields with accessors and follows the same constructor pattern.
Option Strict Off
Option Explicit On


Namespace RS_GarleNo
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoCTMMapStockPdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoCTMMapStockPdfRow)
            
            ''' <summary>
            ''' Cached reference to the qExtCode column, as are the four fields after it. InitClass
            ''' sets them when a table is built new, and InitVars sets them when the columns already
            ''' exist after Clone or deserialization. The column properties return these fields, so
            ''' they must be reset whenever the underlying column objects change.
            ''' </summary>
            Private columnqExtCode As Global.System.Data.DataColumn
            
            Private columnqLocalCode As Global.System.Data.DataColumn
            
            Private columnSourceType As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor leaves the table empty; the steps below give it its name
                ' and its column layout.
                MyBase.New
                Me.TableName = "FoCTMMapStockPdf"
                ' BeginInit and EndInit wrap the column and constraint setup so the table is
                ' treated as initializing until every column and the primary key exist.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its DataSet's value, so a table that inherits these settings goes on inheriting
                ' them from whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name. For example, "en-US" on both the table and
                ' the DataSet counts as equal, so nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they have no
                ' DataSet-level counterpart.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' Deserialization: the base constructor rebuilds the columns and rows from the
                ' serialized data, and InitClass is not run. InitVars is therefore the only step
                ' that points the column fields at the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qExtCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqExtCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qLocalCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqLocalCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSourceType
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also includes rows marked Deleted that have not yet been
                    ' accepted, so it can be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCTMMapStockPdfRow
                Get
                    ' An index outside 0 to Count-1 throws from the Rows collection. The cast
                    ' succeeds because NewRowFromBuilder makes every row in this table a
                    ' FoCTMMapStockPdfRow.
                    Return CType(Me.Rows(index),FoCTMMapStockPdfRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below carry the row already cast to FoCTMMapStockPdfRow along
            ''' with the DataRowAction. They are raised from the matching On... overrides after the
            ''' base handlers have run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapStockPdfRowChanging As FoCTMMapStockPdfRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapStockPdfRowChanged As FoCTMMapStockPdfRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapStockPdfRowDeleting As FoCTMMapStockPdfRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapStockPdfRowDeleted As FoCTMMapStockPdfRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCTMMapStockPdfRow(ByVal row As FoCTMMapStockPdfRow)
                ' The row must come from this table's NewRow and must not already be attached.
                ' Rows.Add checks the constraints, so a DBNull or duplicate qExtCode throws and
                ' the row is not added.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoCTMMapStockPdfRow(ByVal qExtCode As String, ByVal qLocalCode As String, ByVal SourceType As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoCTMMapStockPdfRow
                ' Values in the array are assigned by position, so their order must match the
                ' column order set in InitClass: qExtCode, qLocalCode, SourceType, KeyInDate,
                ' KeyInBy.
                Dim rowFoCTMMapStockPdfRow As FoCTMMapStockPdfRow = CType(Me.NewRow,FoCTMMapStockPdfRow)
                Dim columnValuesArray() As Object = New Object() {qExtCode, qLocalCode, SourceType, KeyInDate, KeyInBy}
                ' Every column disallows DBNull, so a Nothing string here leaves the column
                ' without a value and Rows.Add rejects the row. Strings longer than 50 characters
                ' are refused because of MaxLength.
                rowFoCTMMapStockPdfRow.ItemArray = columnValuesArray
                ' For example, adding a second row whose qExtCode equals an existing one breaks
                ' Constraint1 and throws, leaving the table unchanged.
                Me.Rows.Add(rowFoCTMMapStockPdfRow)
                Return rowFoCTMMapStockPdfRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqExtCode(ByVal qExtCode As String) As FoCTMMapStockPdfRow
                ' Rows.Find searches on the primary key, which the constraint created in InitClass
                ' sets to qExtCode. It returns Nothing when no row matches, and it compares
                ' strings according to the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qExtCode}),FoCTMMapStockPdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies only the structure, with no rows. InitVars then points the
                ' clone's fields at the clone's own columns; without it, the clone's column
                ' properties would not return the clone's columns.
                Dim cln As FoCTMMapStockPdfDataTable = CType(MyBase.Clone,FoCTMMapStockPdfDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base table calls this whenever it needs a new empty instance, such as during
                ' Clone, so that the copy is this typed class and not a plain DataTable.
                Return New FoCTMMapStockPdfDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A column name that is not found yields Nothing, which leaves the matching
                ' property returning Nothing. The names here must stay identical to the ones used
                ' in InitClass.
                Me.columnqExtCode = MyBase.Columns("qExtCode")
                Me.columnqLocalCode = MyBase.Columns("qLocalCode")
                Me.columnSourceType = MyBase.Columns("SourceType")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their ordinal positions, and the
                ' ItemArray in AddFoCTMMapStockPdfRow depends on that order.
                Me.columnqExtCode = New Global.System.Data.DataColumn("qExtCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqExtCode)
                Me.columnqLocalCode = New Global.System.Data.DataColumn("qLocalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqLocalCode)
                Me.columnSourceType = New Global.System.Data.DataColumn("SourceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceType)
                ' KeyInDate is typed Date with no MaxLength, since MaxLength applies only to
                ' string columns.
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing true makes this unique constraint the primary key, which FindByqExtCode
                ' needs. Without a primary key, Rows.Find throws.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqExtCode}, true))
                ' Every column is marked required, so each row needs all five values before it can
                ' be added.
                Me.columnqExtCode.AllowDBNull = false
                Me.columnqExtCode.Unique = true
                ' String columns are limited to 50 characters. For example, a 51-character
                ' qExtCode is rejected.
                Me.columnqExtCode.MaxLength = 50
                Me.columnqLocalCode.AllowDBNull = false
                Me.columnqLocalCode.MaxLength = 50
                Me.columnSourceType.AllowDBNull = false
                Me.columnSourceType.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoCTMMapStockPdfRow() As FoCTMMapStockPdfRow
                ' Returns a detached row that has the table's schema but is not yet in Rows. Fill
                ' all five columns and then pass it to AddFoCTMMapStockPdfRow.
                Return CType(Me.NewRow,FoCTMMapStockPdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base NewRow, so every row this table creates is the typed row
                ' class. The casts in Item, NewFoCTMMapStockPdfRow and the event overrides depend
                ' on this.
                Return New FoCTMMapStockPdfRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type to use when it builds typed row arrays.
                Return GetType(FoCTMMapStockPdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers see the change
                ' before the typed event fires. The typed event is raised only when at least one
                ' handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.FoCTMMapStockPdfRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapStockPdfRowChanged(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the change is committed. An exception thrown by a handler reaches
                ' the code that made the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoCTMMapStockPdfRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapStockPdfRowChanging(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this fires, the row is in the Deleted state, so handlers cannot read
                ' its current values and must use the original version instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoCTMMapStockPdfRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapStockPdfRowDeleted(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires while the row still holds its current values, before it is marked Deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoCTMMapStockPdfRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapStockPdfRowDeleting(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCTMMapStockPdfRow(ByVal row As FoCTMMapStockPdfRow)
                ' Rows.Remove takes the row out of the table at once, unlike marking it deleted.
                ' No Deleted row is left behind for change tracking.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type that XmlSchemaProviderAttribute uses when this table
                ' is serialized on its own. The type is a sequence of any XML Schema elements
                ' followed by one diffgram element, with two fixed attributes that name the
                ' DataSet namespace and this table's type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenFo is created only so that its namespace and full schema can be
                ' read.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the schema object model's way of writing maxOccurs
                ' unbounded, so any number of schema elements, including none, may come first.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 requires the diffgram element to be present. Lax processing
                ' validates it only when a matching schema is available.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values let a reader match the XML back to this DataSet's
                ' namespace and this table's type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoCTMMapStockPdfDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas for the DataSet's target namespace, each one is
                ' serialized and compared with the DataSet schema. A match returns before any add,
                ' so the same schema is never added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the serialized DataSet schema once; each candidate is written
                        ' into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each candidate is written keeps bytes from the
                            ' previous candidate from changing its length or contents.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules out a match without reading any bytes. For
                            ' example, a 1200-byte s1 and a 1180-byte candidate are skipped at
                            ' once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads pairs of bytes from both streams until the end of s1 or
                                ' the first pair that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match, and the schema
                                ' type is returned without changing the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every exit path, including the early Return
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema for the namespace is present, or when none of the
                ' candidates matched. The DataSet schema is then added so the returned type's
                ' references can be resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexPositionMstHst_OverviewDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionMstHst_OverviewRow)
            
            ''' <summary>
            ''' Cached references to this table's ten columns, returned by the properties below. As
            ''' in the first table, they must be rebound whenever the column objects change.
            ''' </summary>
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsStockPerc As Global.System.Data.DataColumn
            
            Private columnMarketValuePerc As Global.System.Data.DataColumn
            
            Private columnAvgCost As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Same sequence as the first table: set the name, then build the columns within
                ' BeginInit and EndInit.
                MyBase.New
                Me.TableName = "LorvoVexPositionMstHst_Overview"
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
                ' After the base constructor restores the serialized columns, InitVars rebinds the
                ' ten column fields to them, since InitClass does not run on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' The column properties return the cached fields, so they return Nothing if
                    ' the fields were never bound to columns.
                    Return Me.columnqStockCode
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
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockPercColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsStockPerc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValuePercColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValuePerc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AvgCostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAvgCost
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
