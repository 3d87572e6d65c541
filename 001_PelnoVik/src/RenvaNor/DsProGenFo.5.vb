' Defines typed DataTable classes nested in the DsProGenFo DataSet, with each column exposed as a
' property and rows cast to their row class. A new table builds its columns and constraints
' through BeginInit, InitClass and EndInit. The copy and deserialization constructors and Clone
' instead rely on InitVars to point the typed column fields at columns that already exist. Row
' change and delete notifications from the base DataTable are raised again as typed events after
' the base handler has run. GetTypedTableSchema lets XML serialization describe a table as a
' wrapper that refers to the DataSet schema, adding that schema to the caller's set only when no
' matching copy is already there. The second table follows the same construction pattern and
' exposes its ten columns as read-only properties.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' XmlSchemaProvider names GetTypedTableSchema, so XML serialization asks that shared
        ''' method for the table's schema type instead of reflecting over the class; Serializable
        ''' allows binary serialization through the protected constructor below.
        ''' </summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class FoCTMMapStockPdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoCTMMapStockPdfRow)
            
            ''' <summary>
            ''' Cached reference to the qExtCode column, the table's primary key. InitClass sets it
            ''' on a freshly built table and InitVars sets it on a clone or deserialized table;
            ''' until one of them runs, it and the other column fields are Nothing.
            ''' </summary>
            Private columnqExtCode As Global.System.Data.DataColumn
            
            Private columnqLocalCode As Global.System.Data.DataColumn
            
            Private columnSourceType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Unlike the four string columns, KeyInDate holds a Date and so has no MaxLength.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoCTMMapStockPdf"
                ' BeginInit and EndInit bracket InitClass so that the columns and the unique
                ' constraint are applied as one initialization; EndInit must come after InitClass,
                ' not before.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source's DataSet, so otherwise this table keeps inheriting them; table.DataSet
                ' is dereferenced, so the source table must belong to a DataSet or a
                ' NullReferenceException is thrown.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, that is by culture name, not by
                ' reference.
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
                ' The base constructor rebuilds columns, constraints and rows from the serialized
                ' data, but not the typed fields.
                MyBase.New(info, context)
                ' Without this rebinding every column property would return Nothing after
                ' deserialization.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return the cached fields and do no lookup, so they stay valid
            ''' only while the fields point at columns of this table.
            ''' </summary>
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
            
            ''' <summary>
            ''' Browsable(false) hides Count from property grids; the value is simply the current
            ''' number of rows in Rows, including rows marked deleted but not yet accepted.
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCTMMapStockPdfRow
                Get
                    ' The cast cannot fail for rows in this table, because NewRowFromBuilder
                    ' creates every row as FoCTMMapStockPdfRow; an index outside 0 to Count - 1
                    ' throws from the Rows collection.
                    Return CType(Me.Rows(index),FoCTMMapStockPdfRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised only from the On* overrides further down, each after
            ''' the matching base method has run.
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
                ' The row must come from NewFoCTMMapStockPdfRow on this table and must not already
                ' be in a table; the unique and non-null rules are checked here, and a failure
                ' leaves the row detached.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoCTMMapStockPdfRow(ByVal qExtCode As String, ByVal qLocalCode As String, ByVal SourceType As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoCTMMapStockPdfRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row is valid.
                Dim rowFoCTMMapStockPdfRow As FoCTMMapStockPdfRow = CType(Me.NewRow,FoCTMMapStockPdfRow)
                ' The array order must match the column order that InitClass adds: qExtCode,
                ' qLocalCode, SourceType, KeyInDate, KeyInBy. Swapping two arguments writes values
                ' into the wrong columns, with no error unless a type or length rule is broken.
                Dim columnValuesArray() As Object = New Object() {qExtCode, qLocalCode, SourceType, KeyInDate, KeyInBy}
                rowFoCTMMapStockPdfRow.ItemArray = columnValuesArray
                ' A duplicate qExtCode makes this Add throw a ConstraintException, and the new row
                ' is then left out of the table. For example, adding "A1" twice fails on the
                ' second call.
                Me.Rows.Add(rowFoCTMMapStockPdfRow)
                Return rowFoCTMMapStockPdfRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqExtCode(ByVal qExtCode As String) As FoCTMMapStockPdfRow
                ' Rows.Find searches the primary key, which is qExtCode through the constraint
                ' InitClass creates with isPrimaryKey set to true. It returns Nothing when no row
                ' matches, and string matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qExtCode}),FoCTMMapStockPdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the copy through CreateInstance and gives it the
                ' structure of this table, but the typed fields of the copy are not set by that
                ' step.
                Dim cln As FoCTMMapStockPdfDataTable = CType(MyBase.Clone,FoCTMMapStockPdfDataTable)
                ' Rebinds the clone's fields by column name so that its column properties return
                ' the clone's own columns rather than Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a fresh instance, such as in Clone,
                ' so copies keep the typed class rather than a plain DataTable.
                Return New FoCTMMapStockPdfDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by column name; a name missing from Columns leaves that
                ' field as Nothing rather than throwing.
                Me.columnqExtCode = MyBase.Columns("qExtCode")
                Me.columnqLocalCode = MyBase.Columns("qLocalCode")
                Me.columnSourceType = MyBase.Columns("SourceType")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, which fixes the ItemArray positions used by
                ' AddFoCTMMapStockPdfRow.
                Me.columnqExtCode = New Global.System.Data.DataColumn("qExtCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqExtCode)
                Me.columnqLocalCode = New Global.System.Data.DataColumn("qLocalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqLocalCode)
                Me.columnSourceType = New Global.System.Data.DataColumn("SourceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceType)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the primary key on qExtCode, which
                ' FindByqExtCode depends on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqExtCode}, true))
                ' Every column rejects DBNull, so a row must have all five values set before it
                ' can be added. String values longer than 50 characters are rejected when
                ' assigned; for example, a 51-character qLocalCode fails, while 50 characters are
                ' accepted.
                Me.columnqExtCode.AllowDBNull = false
                Me.columnqExtCode.Unique = true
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
                ' The new row is detached: it follows the table's schema but is not in Rows until
                ' AddFoCTMMapStockPdfRow or Rows.Add is called.
                Return CType(Me.NewRow,FoCTMMapStockPdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base class calls this for every row it creates, so every row in this table
                ' is a FoCTMMapStockPdfRow, which the casts elsewhere in this class depend on.
                Return New FoCTMMapStockPdfRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base DataTable, so row arrays it builds for
                ' this table use FoCTMMapStockPdfRow.
                Return GetType(FoCTMMapStockPdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so the untyped RowChanged handlers see the change
                ' before the typed event does; e.Action tells whether the row was added, changed,
                ' committed or rolled back.
                MyBase.OnRowChanged(e)
                RaiseEvent FoCTMMapStockPdfRowChanged(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The typed Changing event fires before the change is applied; an exception from a
                ' handler propagates out of the operation that triggered it.
                MyBase.OnRowChanging(e)
                RaiseEvent FoCTMMapStockPdfRowChanging(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time Deleted fires, the row is marked deleted, so reading its current
                ' values may throw; handlers should use the row only for identity or original
                ' values.
                MyBase.OnRowDeleted(e)
                RaiseEvent FoCTMMapStockPdfRowDeleted(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires before the row is marked deleted, while its current values can
                ' still be read.
                MyBase.OnRowDeleting(e)
                RaiseEvent FoCTMMapStockPdfRowDeleting(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCTMMapStockPdfRow(ByVal row As FoCTMMapStockPdfRow)
                ' Remove takes the row out of the collection at once instead of marking it
                ' deleted, so the removal is not tracked as a change for later updates.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace and the full schema without
                ' touching any caller data.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' so an inline schema can precede the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the DiffGram namespace,
                ' the form in which the table's rows are written; MaxOccurs keeps its default.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes carry the DataSet namespace and the table class name,
                ' so a reader can map the XML back to this typed table.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoCTMMapStockPdfDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is written to bytes and compared with each schema already
                ' registered under the same target namespace, so an equal copy is not added twice.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate, so each comparison sees only
                            ' that candidate's bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first as a cheap filter; only candidates of
                            ' the same length are compared byte by byte from the start.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops at the first
                                ' mismatch or at the end of s1. For example, with two 1200-byte
                                ' schemas that first differ at index 40, the loop stops with
                                ' s1.Position at 41.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the candidate is treated as the
                                ' same schema, and the type is returned without adding anything to
                                ' xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs holds no schema for this namespace or none of the candidates
                ' matched, so the DataSet schema is registered before the type is returned.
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
            ''' Cached column references for this table, all Nothing until the constructors below
            ''' run InitClass or InitVars; the column properties return them directly.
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
            
            ''' <summary>
            ''' TableName is set before BeginInit so that InitClass works on a table that already
            ''' has its final name; EndInit must follow InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These ten properties return cached fields and do no name lookup, so they stay valid
            ''' only while those fields point at this table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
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
            
            ''' <summary>
            ''' AvgCostColumn, like the other column properties, returns Nothing until the
            ''' constructors above have set the field.
            ''' </summary>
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
