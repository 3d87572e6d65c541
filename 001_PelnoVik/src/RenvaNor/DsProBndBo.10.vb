' Defines a typed five-column table (Remarks, AccDate, Amount, OriGL, NewGL) nested in the
' DsProBndBo dataset, plus typed row classes for three other tables of that dataset. The table
' builds its columns in InitClass and keeps field references to them; InitVars re-binds those
' fields by column name when the columns come from elsewhere, as after deserialization or cloning.
' Rows come from NewRowFromBuilder, so every NewRow call yields the typed row, and the base row
' events are re-raised as typed events carrying that row. GetTypedTableSchema describes the table
' for XML schema consumers and adds the dataset schema to the supplied set unless a matching one
' is already there. Each row class keeps a reference to its owning typed table and reads and
' writes values through that table's column properties.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel

Namespace RenvaNor
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spUpdInvTypeCalcDataTable
            Inherits Global.System.Data.TypedTableBase(Of spUpdInvTypeCalcRow)
            
            ''' <summary>
            ''' Cached column references that the column properties return. They are set by
            ''' InitClass on normal construction and by InitVars otherwise, so they stay Nothing
            ''' until one of the two has run.
            ''' </summary>
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnAccDate As Global.System.Data.DataColumn
            
            Private columnAmount As Global.System.Data.DataColumn
            
            Private columnOriGL As Global.System.Data.DataColumn
            
            Private columnNewGL As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Public constructor: names the table, then builds the columns inside
            ''' BeginInit/EndInit so the schema is applied as one initialization step before any row
            ''' can be added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spUpdInvTypeCalc"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table, but only those that differ from its
            ''' own dataset's values, so settings inherited from the dataset are not pinned on this
            ''' table. It needs table.DataSet to be non-null, or the comparisons throw. No columns
            ''' or rows are copied, and neither InitClass nor InitVars is called, so the column
            ''' fields stay Nothing here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' The Locale comparison goes through ToString, so two culture objects with the
                ' same name count as equal and nothing is copied.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base rebuilds the columns from the serialized data,
            ''' and InitVars then points the cached fields at those rebuilt columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the cached column object. The typed row accessors and external code use
            ''' these properties to index row values without repeating column-name strings.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OriGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOriGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNewGL
                End Get
            End Property
            
            ''' <summary>
            ''' Row count of the underlying Rows collection, hidden from property browsers by the
            ''' Browsable(false) attribute.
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
            ''' Typed indexer over Rows. An index outside 0 to Count-1 throws from the Rows
            ''' collection, and the cast holds because GetRowType and NewRowFromBuilder make every
            ''' row the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spUpdInvTypeCalcRow
                Get
                    Return CType(Me.Rows(index),spUpdInvTypeCalcRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events. Each one is raised from the matching
            ''' On... override only when at least one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdInvTypeCalcRowChanging As spUpdInvTypeCalcRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdInvTypeCalcRowChanged As spUpdInvTypeCalcRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdInvTypeCalcRowDeleting As spUpdInvTypeCalcRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdInvTypeCalcRowDeleted As spUpdInvTypeCalcRowChangeEventHandler
            
            ''' <summary>
            ''' Adds an existing typed row. The row must come from this table's NewRow and must not
            ''' already belong to a table, or Rows.Add throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspUpdInvTypeCalcRow(ByVal row As spUpdInvTypeCalcRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call, then returns it so the caller can keep
            ''' working with it. AccDate and Amount are value-type parameters, so this overload
            ''' cannot store DBNull in them; to leave a column null, use NewspUpdInvTypeCalcRow and
            ''' the single-row overload instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspUpdInvTypeCalcRow(ByVal Remarks As String, ByVal AccDate As Date, ByVal Amount As Decimal, ByVal OriGL As String, ByVal NewGL As String) As spUpdInvTypeCalcRow
                Dim rowspUpdInvTypeCalcRow As spUpdInvTypeCalcRow = CType(Me.NewRow,spUpdInvTypeCalcRow)
                ' The array order must match the column order set up in InitClass, because
                ' ItemArray assigns values by position. For example, ("fee", #1/31/2024#, 12.50D,
                ' "100200", "300400") puts "fee" in Remarks and "300400" in NewGL.
                Dim columnValuesArray() As Object = New Object() {Remarks, AccDate, Amount, OriGL, NewGL}
                rowspUpdInvTypeCalcRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspUpdInvTypeCalcRow)
                Return rowspUpdInvTypeCalcRow
            End Function
            
            ''' <summary>
            ''' Clone copies the schema without rows, and the copy is cast back to the typed table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spUpdInvTypeCalcDataTable = CType(MyBase.Clone,spUpdInvTypeCalcDataTable)
                ' Re-binds the cached column fields to the copy's own Columns collection, so the
                ' clone does not use column objects that belong to the source table.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable uses CreateInstance when it needs an empty instance of the same type, as
            ''' in Clone, so copies stay typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spUpdInvTypeCalcDataTable()
            End Function
            
            ''' <summary>
            ''' Resolves each field by column name. A name that is absent from Columns leaves its
            ''' field Nothing, so renaming a column in InitClass requires the same change here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnOriGL = MyBase.Columns("OriGL")
                Me.columnNewGL = MyBase.Columns("NewGL")
            End Sub
            
            ''' <summary>
            ''' Defines the column order and types that AddspUpdInvTypeCalcRow relies on; all five
            ''' columns map to XML elements and have no expressions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnOriGL = New Global.System.Data.DataColumn("OriGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriGL)
                Me.columnNewGL = New Global.System.Data.DataColumn("NewGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewGL)
                ' MaxLength limits are checked when a value is assigned. With OriGL limited to 6,
                ' "123456" is accepted but "1234567" throws an ArgumentException. The non-string
                ' columns get no limit.
                Me.columnRemarks.MaxLength = 250
                Me.columnOriGL.MaxLength = 6
                Me.columnNewGL.MaxLength = 6
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that has this table's schema. It joins the table only
            ''' when passed to AddspUpdInvTypeCalcRow(row).
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspUpdInvTypeCalcRow() As spUpdInvTypeCalcRow
                Return CType(Me.NewRow,spUpdInvTypeCalcRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this for every new row, which is why NewRow and the CType casts in
            ''' this class always produce spUpdInvTypeCalcRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spUpdInvTypeCalcRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to DataTable so the row arrays it creates internally use
            ''' that type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spUpdInvTypeCalcRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, then the typed event is raised with the same row cast
            ''' to the typed class and the same DataRowAction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The VB-declared backing field of the event is Nothing when no handler is
                ' attached, so no event-args object is built in that case.
                If (Not (Me.spUpdInvTypeCalcRowChangedEvent) Is Nothing) Then
                    RaiseEvent spUpdInvTypeCalcRowChanged(Me, New spUpdInvTypeCalcRowChangeEvent(CType(e.Row,spUpdInvTypeCalcRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed. It follows the same base-first and handler
            ''' check order as OnRowChanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spUpdInvTypeCalcRowChangingEvent) Is Nothing) Then
                    RaiseEvent spUpdInvTypeCalcRowChanging(Me, New spUpdInvTypeCalcRowChangeEvent(CType(e.Row,spUpdInvTypeCalcRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted. The row is cast to the typed class just as in the
            ''' other three handlers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spUpdInvTypeCalcRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spUpdInvTypeCalcRowDeleted(Me, New spUpdInvTypeCalcRowChangeEvent(CType(e.Row,spUpdInvTypeCalcRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, with the same base-first call and handler check as the
            ''' others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spUpdInvTypeCalcRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spUpdInvTypeCalcRowDeleting(Me, New spUpdInvTypeCalcRowChangeEvent(CType(e.Row,spUpdInvTypeCalcRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once rather than marking it
            ''' Deleted, so it will not appear among the deleted rows of this table's changes. A row
            ''' that does not belong to this table makes Rows.Remove throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespUpdInvTypeCalcRow(ByVal row As spUpdInvTypeCalcRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type used when this table is serialized on its own. The type
            ''' is a sequence of schema content followed by diffgram content, and two fixed
            ''' attributes name the dataset namespace and this table's type. As a side effect, the
            ''' dataset schema is registered in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProBndBo = New DsProBndBo()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' so the inline schema may be absent. Lax processing validates them only where a
                ' definition is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard must occur once (MinOccurs 1) and takes the diffgram element
                ' that carries the row data. MaxOccurs keeps its default.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixes the namespace attribute to a fresh DsProBndBo's Namespace, so readers can
                ' match the table to its dataset schema.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' Fixes the type-name attribute to this table's class name.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spUpdInvTypeCalcDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to xs unless the same schema is already there under
                ' its target namespace, so repeated calls do not add duplicates.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Walks every schema that xs holds for this target namespace and compares
                        ' its serialized bytes with the dataset schema's bytes, written to s1 once
                        ' before the loop.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each write so bytes from the previous candidate
                            ' do not remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch skips the byte comparison. With equal lengths,
                            ' both streams are rewound to be read from the start.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty: the condition reads one byte from each
                                ' stream per step and stops at the first unequal pair or when s1
                                ' reaches its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the method returns
                                ' at once and xs is not changed.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed in Finally, so an exception while writing or
                        ' comparing still releases them.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is new to xs or no candidate matched. Either way, the
                ' dataset schema is added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_EodBndValuationCheckingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed owning table, cast once in the constructor so later code needs no further
            ''' casts.
            ''' </summary>
            Private tablesp_EodBndValuationChecking As sp_EodBndValuationCheckingDataTable
            
            ''' <summary>
            ''' Friend constructor: rows are created only through the owning table's
            ''' NewRowFromBuilder, which passes in the builder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the row's table is not an
                ' sp_EodBndValuationCheckingDataTable.
                Me.tablesp_EodBndValuationChecking = CType(Me.Table,sp_EodBndValuationCheckingDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pGenerateShadowPortfolioRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed owning table, set once when the row is built.
            ''' </summary>
            Private tablepGenerateShadowPortfolio As pGenerateShadowPortfolioDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast of Me.Table needs the row to belong to a
                ' pGenerateShadowPortfolioDataTable.
                Me.tablepGenerateShadowPortfolio = CType(Me.Table,pGenerateShadowPortfolioDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class ReverseRepoBondDataRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend constructor called through the owning table's row builder. It caches the
            ''' typed table that all property accessors below use to find their columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Every accessor in this class indexes through tableReverseRepoBondData, so this
                ' assignment must happen before any property is read or written.
                Me.tableReverseRepoBondData = CType(Me.Table,ReverseRepoBondDataDataTable)
            End Sub
            
            ''' <summary>
            ''' String accessor. The setter assigns straight into the row, so the column's own
            ''' constraints and the row change events apply to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tableReverseRepoBondData.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tableReverseRepoBondData.qMasterIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableReverseRepoBondData.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableReverseRepoBondData.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitFaceValue is the nullable Decimal column: call IsUnitFaceValueNull before
            ''' reading it, and use SetUnitFaceValueNull to clear it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' Casting DBNull to Decimal throws InvalidCastException. That exception is
                    ' wrapped in a StrongTypingException that names the column and table, and the
                    ' original is kept as the inner exception.
                    Try 
                        Return CType(Me(Me.tableReverseRepoBondData.UnitFaceValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitFaceValue' in table 'ReverseRepoBondData' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableReverseRepoBondData.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads with a plain cast and no null handling, so a DBNull value here surfaces as
            ''' InvalidCastException rather than StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tableReverseRepoBondData.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tableReverseRepoBondData.PurchaseDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tableReverseRepoBondData.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tableReverseRepoBondData.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Handles null the same way as UnitFaceValue: a DBNull read is rethrown as
            ''' StrongTypingException, and IssendFreezeUnitNull lets callers test first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property sendFreezeUnit() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableReverseRepoBondData.sendFreezeUnitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'sendFreezeUnit' in table 'ReverseRepoBondData' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableReverseRepoBondData.sendFreezeUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This column is stored as Double, unlike the Decimal amount columns, and is read with
            ''' a plain cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketPrice() As Double
                Get
                    Return CType(Me(Me.tableReverseRepoBondData.MarketPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableReverseRepoBondData.MarketPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Return CType(Me(Me.tableReverseRepoBondData.MarketValueSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableReverseRepoBondData.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Tests the stored value for DBNull without casting, so it never throws the
            ''' StrongTypingException that the UnitFaceValue getter can raise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitFaceValueNull() As Boolean
                Return Me.IsNull(Me.tableReverseRepoBondData.UnitFaceValueColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull rather than zero, so afterwards IsUnitFaceValueNull returns True and
            ''' the UnitFaceValue getter throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitFaceValueNull()
                Me(Me.tableReverseRepoBondData.UnitFaceValueColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for sendFreezeUnit. Call it before reading that property to avoid the
            ''' StrongTypingException path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IssendFreezeUnitNull() As Boolean
                Return Me.IsNull(Me.tableReverseRepoBondData.sendFreezeUnitColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
