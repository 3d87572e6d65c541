' Defines two typed DataTables that each hold one Date column: YearStart, which is read-only, and
' YearEnd. Rows are created through NewRow, which calls NewRowFromBuilder, so every row in these
' tables is a typed row and the casts in the indexers and event handlers succeed. Each table keeps
' its column in a field. The public constructor fills that field when it builds the column. Clone
' and the serialization constructor instead rebuild the columns in the base class and then look
' the column up by name in InitVars. GetTypedTableSchema supplies the XML schema type and adds the
' dataset schema to the caller's set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On
Imports System.Data

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetFinYearStartDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetFinYearStartRow)
        
        ''' <summary>
        ''' Hidden from property grids by Browsable(false). It counts every row in the collection,
        ''' including rows marked Deleted that have not yet been accepted.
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
        ''' Indexes by position in Rows, which throws if the index is outside the range 0 to
        ''' Count-1. The cast holds because NewRowFromBuilder creates every row with this type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetFinYearStartRow
            Get
                Return CType(Me.Rows(index),sp_GetFinYearStartRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events mirror the base RowChanging, RowChanged, RowDeleting and
        ''' RowDeleted events, and the OnRow overrides below raise them with the row already cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetFinYearStartRowChanging As sp_GetFinYearStartRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetFinYearStartRowChanged As sp_GetFinYearStartRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetFinYearStartRowDeleting As sp_GetFinYearStartRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetFinYearStartRowDeleted As sp_GetFinYearStartRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller has already filled. The row must come from this table's NewRow and
        ''' must not already be in a collection, otherwise Rows.Add throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GetFinYearStartRow(ByVal row As sp_GetFinYearStartRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in one call. For example, passing a date gives a
        ''' one-element ItemArray that maps to YearStart, the table's only column. The value is set
        ''' before Rows.Add, so handlers of the Changing and Changed events already see the date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GetFinYearStartRow(ByVal YearStart As Date) As sp_GetFinYearStartRow
            Dim rowsp_GetFinYearStartRow As sp_GetFinYearStartRow = CType(Me.NewRow,sp_GetFinYearStartRow)
            Dim columnValuesArray() As Object = New Object() {YearStart}
            rowsp_GetFinYearStartRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_GetFinYearStartRow)
            Return rowsp_GetFinYearStartRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a fresh instance from CreateInstance but leaves
        ''' that instance's column field unset. InitVars binds the field by name, and without that
        ''' call the clone's cached column stays Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_GetFinYearStartDataTable = CType(MyBase.Clone,sp_GetFinYearStartDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a new empty table of the same type, for
        ''' example during Clone. Returning the subclass keeps the copy typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_GetFinYearStartDataTable()
        End Function
        
        ''' <summary>
        ''' Uses a name lookup, which returns Nothing if no column named YearStart exists. That can
        ''' happen when the schema was deserialized without it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnYearStart = MyBase.Columns("YearStart")
        End Sub
        
        ''' <summary>
        ''' Runs only for new tables. It creates the single column, and marking it ReadOnly makes
        ''' the DataTable reject edits to YearStart once a row holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The arguments give the Date type, no computed expression, and Element mapping, so
            ' the value is written as a child element when the table is serialized to XML.
            Me.columnYearStart = New Global.System.Data.DataColumn("YearStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearStart)
            Me.columnYearStart.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetFinYearStartRow() As sp_GetFinYearStartRow
            Return CType(Me.NewRow,sp_GetFinYearStartRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this factory for every new row, which is how the typed casts
        ''' elsewhere in the table stay valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_GetFinYearStartRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table produces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_GetFinYearStartRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first so plain RowChanged subscribers are notified before typed
        ''' ones. The typed event is built only when someone is subscribed, which avoids allocating
        ''' event args for nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_GetFinYearStartRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_GetFinYearStartRowChanged(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed. An exception thrown by a typed subscriber here
        ''' propagates back to the code that started the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GetFinYearStartRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GetFinYearStartRowChanging(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row is marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GetFinYearStartRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GetFinYearStartRowDeleted(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted, with the same base-first order as the other
        ''' handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GetFinYearStartRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_GetFinYearStartRowDeleting(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it Deleted, so no
        ''' pending delete stays in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetFinYearStartRow(ByVal row As sp_GetFinYearStartRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Acts as the XmlSchemaProvider hook. It returns a complex type made of a sequence of two
        ''' wildcards plus two fixed attributes, and registers the dataset's schema in the caller's
        ''' set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance is created only to read its namespace and its
            ' serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard allows zero or more inline elements from the XML Schema
            ' namespace, with lax validation.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' carries the row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute values tie the type to the dataset namespace and to this table's
            ' type name, so a reader can find the right table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GetFinYearStartDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This schema is either matched against an existing entry or added to the set below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already has schemas for this target namespace, each one is compared
            ' byte by byte with the dataset schema. This keeps an identical copy from being added
            ' twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 before each candidate is written, so bytes from an earlier
                        ' schema never remain in it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates whose serialized length equals the dataset schema's
                        ' length get the byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in lockstep and stops at the end of s1 or when a
                            ' pair of bytes differs. For example, with two 5-byte streams that
                            ' differ at the second byte, s1.Position stops at 2 rather than 5, so
                            ' that candidate is skipped.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a full match. The existing
                            ' schema is reused and nothing is added to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing in Finally frees both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was not in the set at all, or when no candidate matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetFinYearEndDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetFinYearEndRow)
        
        ''' <summary>
        ''' Sets the table name first. BeginInit and EndInit then wrap InitClass, so the column
        ''' setup is applied as one initialization batch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetFinYearEnd"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table without copying its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source's
        ''' DataSet, so values inherited from a dataset stay inherited. The source table must belong
        ''' to a DataSet, because table.DataSet is read unguarded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives the culture name, instead of by
            ' reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison against the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data. InitVars then binds
        ''' the cached column field by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached field. After cloning or deserializing, it holds a value only once
        ''' InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property YearEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYearEnd
            End Get
        End Property
        
        ''' <summary>
        ''' Counts rows the same way as the start-date table. Rows marked Deleted are included until
        ''' they are accepted.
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
        ''' The cast relies on NewRow creating sp_GetFinYearEndRow instances, and an index outside 0
        ''' to Count-1 throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetFinYearEndRow
            Get
                Return CType(Me.Rows(index),sp_GetFinYearEndRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events wrap the base row events with the row already cast to
        ''' sp_GetFinYearEndRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetFinYearEndRowChanging As sp_GetFinYearEndRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetFinYearEndRowChanged As sp_GetFinYearEndRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetFinYearEndRowDeleting As sp_GetFinYearEndRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetFinYearEndRowDeleted As sp_GetFinYearEndRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow and must not already be attached, otherwise
        ''' Rows.Add throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GetFinYearEndRow(ByVal row As sp_GetFinYearEndRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The single date fills the one-element ItemArray for YearEnd before Rows.Add. Change
        ''' handlers therefore see the value when they run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GetFinYearEndRow(ByVal YearEnd As Date) As sp_GetFinYearEndRow
            Dim rowsp_GetFinYearEndRow As sp_GetFinYearEndRow = CType(Me.NewRow,sp_GetFinYearEndRow)
            Dim columnValuesArray() As Object = New Object() {YearEnd}
            rowsp_GetFinYearEndRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_GetFinYearEndRow)
            Return rowsp_GetFinYearEndRow
        End Function
        
        ''' <summary>
        ''' InitVars must follow the base Clone, otherwise the copy's YearEnd column field stays
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_GetFinYearEndDataTable = CType(MyBase.Clone,sp_GetFinYearEndDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base Clone so the copy is a sp_GetFinYearEndDataTable and not a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_GetFinYearEndDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the column by name and leaves Nothing when no YearEnd column exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnYearEnd = MyBase.Columns("YearEnd")
        End Sub
        
    End Class
    
End Class
End Namespace
