' Defines the typed table for the spSelectRollPendingList result: six read-only columns, typed row
' creation, and typed row-change events, plus the last members of the LorvoVexRollPendingListView
' table. Each table override lets the DataTable base do its work first, then raises a typed event
' whose handlers receive the row already cast to its typed class. Column fields are created by
' InitClass in the public constructor. After deserialization or Clone, InitVars rebinds them by
' name to the columns that already exist. GetTypedTableSchema serves XML serialization: it returns
' a table type and makes sure the dataset schema appears only once in the shared schema set.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexRollPendingListViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexRollPendingListViewRow)
            
            ''' <summary>
            ''' Tells the DataTable base which row class this table holds, so row arrays the base
            ''' builds use the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexRollPendingListViewRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first so ordinary RowChanged handlers see the change before the
            ''' typed event fires. The cast assumes every row in this table is of the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent LorvoVexRollPendingListViewRowChanged(Me, New LorvoVexRollPendingListViewRowChangeEvent(CType(e.Row,LorvoVexRollPendingListViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed; an exception thrown by any handler, base or
            ''' typed, aborts the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent LorvoVexRollPendingListViewRowChanging(Me, New LorvoVexRollPendingListViewRowChangeEvent(CType(e.Row,LorvoVexRollPendingListViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires after a row is marked Deleted; the base handlers run before the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent LorvoVexRollPendingListViewRowDeleted(Me, New LorvoVexRollPendingListViewRowChangeEvent(CType(e.Row,LorvoVexRollPendingListViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires before deletion, so a handler can still read the row's current values or throw
            ''' to stop the delete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent LorvoVexRollPendingListViewRowDeleting(Me, New LorvoVexRollPendingListViewRowChangeEvent(CType(e.Row,LorvoVexRollPendingListViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row immediately instead of marking it Deleted, so no
            ''' pending delete is left for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexRollPendingListViewRow(ByVal row As LorvoVexRollPendingListViewRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML type for this table: a sequence of an inline XSD wildcard and a
            ''' diffgram wildcard, plus fixed attributes naming the dataset namespace and the table
            ''' class. As a side effect, it adds the full dataset schema to xs unless a
            ''' byte-identical copy is already registered.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Matches any number of elements from the XSD namespace, including none, so an
                ' inline schema may precede the data; lax processing validates only what it can
                ' resolve.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' MinOccurs 1 and the default MaxOccurs of 1 require exactly one diffgram element
                ' carrying the rows.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attribute values let a reader match the XML to this dataset's
                ' namespace and to this table class by name.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexRollPendingListViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema comes from a freshly built dataset, so it reflects the generated
                ' definition and not any changes made at run time.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The schema set is searched only when it already holds schemas for the same
                ' target namespace; otherwise execution falls through to the Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Every schema registered under that namespace is serialized and compared
                        ' against the dataset schema's bytes.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 discards the previous candidate's bytes, so each
                            ' comparison starts from an empty stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap pre-filter. For example, a 4000-byte schema
                            ' and a 3998-byte schema are skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end of s1; both
                                ' streams are rewound first because writing left them at their
                                ' ends.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' With equal lengths, reaching the end of s1 means every byte
                                ' matched, so the schema is already present and returning here
                                ' avoids adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return as well, so both memory streams are closed on
                        ' every path out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema is found. A differing schema under the same
                ' namespace stays in the set alongside this one.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spSelectRollPendingListDataTable
            Inherits Global.System.Data.TypedTableBase(Of spSelectRollPendingListRow)
            
            ''' <summary>
            ''' The six column fields are set by InitClass when the table is constructed and rebound
            ''' by InitVars after Clone or deserialization; the column properties return them.
            ''' </summary>
            Private columnRollSequence As Global.System.Data.DataColumn
            
            Private columnqRollIndex As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnRollStartDate As Global.System.Data.DataColumn
            
            Private columnRollPair As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass so the table completes its deferred setup
            ''' once, after all six columns exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spSelectRollPendingList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but only where they differ from
            ''' its DataSet's settings, so matching settings keep following the dataset. The table
            ''' must belong to a DataSet, because table.DataSet is read without a check. No columns
            ''' are created here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name string. For example, two "en-US" cultures compare
                ' equal even if they are separate objects.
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
            ''' The base constructor restores columns and rows from the serialized data. InitVars
            ''' then binds the fields to those columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like the other column properties, this returns the stored field, which stays Nothing
            ''' until InitClass or InitVars has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RollSequenceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRollSequence
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRollIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRollIndex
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
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RollStartDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRollStartDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RollPairColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRollPair
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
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
            ''' The index is zero-based; an out-of-range index throws from the Rows collection. The
            ''' cast holds because NewRowFromBuilder creates every row as the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spSelectRollPendingListRow
                Get
                    Return CType(Me.Rows(index),spSelectRollPendingListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised from the On* overrides below, after the base class's
            ''' own row events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSelectRollPendingListRowChanging As spSelectRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSelectRollPendingListRowChanged As spSelectRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSelectRollPendingListRowDeleting As spSelectRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSelectRollPendingListRowDeleted As spSelectRollPendingListRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already be in a table;
            ''' otherwise Rows.Add throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspSelectRollPendingListRow(ByVal row As spSelectRollPendingListRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are assigned by position, so the array order must match the column order in
            ''' InitClass. For example, (7, 2, "F1", "S1", someDate, 1) puts 7 in RollSequence and 1
            ''' in RollPair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspSelectRollPendingListRow(ByVal RollSequence As Integer, ByVal qRollIndex As Integer, ByVal qFundCode As String, ByVal qStockCode As String, ByVal RollStartDate As Date, ByVal RollPair As Integer) As spSelectRollPendingListRow
                Dim rowspSelectRollPendingListRow As spSelectRollPendingListRow = CType(Me.NewRow,spSelectRollPendingListRow)
                Dim columnValuesArray() As Object = New Object() {RollSequence, qRollIndex, qFundCode, qStockCode, RollStartDate, RollPair}
                ' Setting ItemArray checks each value against its column's type and MaxLength, so
                ' a 16-character qFundCode fails here before the row is added.
                rowspSelectRollPendingListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspSelectRollPendingListRow)
                Return rowspSelectRollPendingListRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance obtained from CreateInstance.
            ''' InitVars is needed afterwards because the clone's column fields would otherwise be
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spSelectRollPendingListDataTable = CType(MyBase.Clone,spSelectRollPendingListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this when it needs a fresh table, as in Clone, so copies are of
            ''' this typed class and not a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spSelectRollPendingListDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by its name; a column absent from the table leaves its field
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnRollSequence = MyBase.Columns("RollSequence")
                Me.columnqRollIndex = MyBase.Columns("qRollIndex")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnRollStartDate = MyBase.Columns("RollStartDate")
                Me.columnRollPair = MyBase.Columns("RollPair")
            End Sub
            
            ''' <summary>
            ''' The order of Columns.Add fixes each column's ordinal position, which ItemArray in
            ''' AddspSelectRollPendingListRow depends on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnRollSequence = New Global.System.Data.DataColumn("RollSequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRollSequence)
                Me.columnqRollIndex = New Global.System.Data.DataColumn("qRollIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRollIndex)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnRollStartDate = New Global.System.Data.DataColumn("RollStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRollStartDate)
                Me.columnRollPair = New Global.System.Data.DataColumn("RollPair", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRollPair)
                ' Every column is read-only: values can be supplied when a row is created, but
                ' changing them on a row already in the table throws ReadOnlyException.
                Me.columnRollSequence.ReadOnly = true
                Me.columnqRollIndex.ReadOnly = true
                Me.columnqFundCode.ReadOnly = true
                ' Values longer than the limit throw when assigned. For example, a 16-character
                ' fund code is rejected, while qStockCode accepts up to 50 characters.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.ReadOnly = true
                Me.columnqStockCode.MaxLength = 50
                Me.columnRollStartDate.ReadOnly = true
                Me.columnRollPair.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' The new row is detached; it joins Rows only when passed to
            ''' AddspSelectRollPendingListRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspSelectRollPendingListRow() As spSelectRollPendingListRow
                Return CType(Me.NewRow,spSelectRollPendingListRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, so every row the table creates is a
            ''' spSelectRollPendingListRow and the typed casts elsewhere in this class succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spSelectRollPendingListRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base, matching the class that NewRowFromBuilder
            ''' creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spSelectRollPendingListRow)
            End Function
            
            ''' <summary>
            ''' The base RowChanged handlers run before the typed spSelectRollPendingListRowChanged
            ''' event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent spSelectRollPendingListRowChanged(Me, New spSelectRollPendingListRowChangeEvent(CType(e.Row,spSelectRollPendingListRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the change commits; any handler that throws aborts it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent spSelectRollPendingListRowChanging(Me, New spSelectRollPendingListRowChangeEvent(CType(e.Row,spSelectRollPendingListRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The row is already marked Deleted when the typed event fires, so its current values
            ''' can no longer be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent spSelectRollPendingListRowDeleted(Me, New spSelectRollPendingListRowChangeEvent(CType(e.Row,spSelectRollPendingListRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Handlers can still read the row's values here, or throw to stop the delete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent spSelectRollPendingListRowDeleting(Me, New spSelectRollPendingListRowChangeEvent(CType(e.Row,spSelectRollPendingListRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Detaches the row outright rather than marking it Deleted, so no delete remains to be
            ''' sent to the database later.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespSelectRollPendingListRow(ByVal row As spSelectRollPendingListRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
