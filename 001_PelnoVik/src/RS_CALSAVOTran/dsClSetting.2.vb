' Defines part of a typed DataSet: delete hooks, row removal and an XML schema provider for the
' sp_GetWeekDaysCash table, plus the _aaDORDAVIOCycleCalsavo table with ten non-null columns keyed
' on qCycle. The public constructor builds the columns through InitClass. InitVars rebinds the
' column fields by name after deserialization or Clone, so the typed column properties and
' FindByqCycle keep working. Row change and delete notifications from the DataTable base overrides
' are raised again as typed events, but only when a handler is attached. GetTypedTableSchema gives
' XML serialization a wrapper type and adds the DataSet's schema to the caller's set, unless a
' byte comparison finds it already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_CALSAVOTran
    
    Partial Public Class dsClSetting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetWeekDaysCashDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetWeekDaysCashRow)
            
            ''' <summary>
            ''' The base call runs first, so untyped RowDeleting handlers see the delete before
            ''' typed ones. The typed event is raised only when its hidden backing delegate is set,
            ''' so no event-args object is built when nobody listens. The cast of e.Row assumes
            ''' every row of this table is an sp_GetWeekDaysCashRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Testing the backing delegate directly skips the allocation below when there are
                ' no handlers; RaiseEvent alone would still build the arguments first.
                If (Not (Me.sp_GetWeekDaysCashRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetWeekDaysCashRowDeleting(Me, New sp_GetWeekDaysCashRowChangeEvent(CType(e.Row,sp_GetWeekDaysCashRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove acts like Delete followed by AcceptChanges. The deleting and deleted
            ''' notifications fire, but the row leaves the collection at once and no pending delete
            ''' is left for a later adapter update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetWeekDaysCashRow(ByVal row As sp_GetWeekDaysCashRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the table's XmlSchemaProvider attribute, so XML serialization calls it to
            ''' describe this table. It returns a complex type and, as a side effect, makes sure the
            ''' owning DataSet's schema is present in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dsClSetting is built only to read its Namespace for the fixed
                ' attribute and its serializable schema; its rows are never used.
                Dim ds As dsClSetting = New dsClSetting()
                ' Allows zero or more elements from the XML Schema namespace, that is an inline
                ' schema, ahead of the data. Lax processing validates such content only when a
                ' matching schema is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires at least one element in the diffgram namespace, which carries the row
                ' data. MaxOccurs keeps the XmlSchemaAny default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed-value attributes record the DataSet's namespace and the table type
                ' name, so a reader of the XML can tell which typed table the content belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetWeekDaysCashDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is only needed when xs already holds schemas for the same target
                ' namespace. Otherwise the code goes straight to the Add at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds this DataSet's schema, written once. s2 is reused for each
                        ' candidate, and SetLength(0) discards the previous candidate's bytes
                        ' before the next Write.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is a cheap filter. For example, a 1200-byte
                            ' s1 against a 1180-byte candidate is skipped without reading a single
                            ' byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from each stream. The loop ends at the
                                ' first unequal pair or when s1 runs out, and the body is empty
                                ' because the reads in the condition do all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match. Returning here
                                ' leaves xs unchanged, so the same schema is not added twice, and
                                ' the Finally still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try, including the early Return inside the
                        ' loop and any exception thrown by Write, so both memory streams are
                        ' always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched, so the DataSet's
                ' schema is added before the wrapper type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _aaDORDAVIOCycleCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _aaDORDAVIOCycleCalsavoRow)
            
            ''' <summary>
            ''' Cached references to this table's columns. InitClass sets them when columns are
            ''' first created, and InitVars sets them again from existing columns. Each one stays
            ''' Nothing until one of the two has run.
            ''' </summary>
            Private columnqCycle As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnBoBizDate As Global.System.Data.DataColumn
            
            Private columnBoLstBizDate As Global.System.Data.DataColumn
            
            Private columnBoLstLstBizDate As Global.System.Data.DataColumn
            
            Private columnOptSeq As Global.System.Data.DataColumn
            
            Private columnCurSeq As Global.System.Data.DataColumn
            
            Private columnEODLock As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds a fresh table with its full column set. TableName is set first, and InitClass
            ''' runs between BeginInit and EndInit so the column and constraint setup completes as
            ''' one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_aaDORDAVIOCycleCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table, never its columns or rows.
            ''' InitClass is not called, so the column fields stay Nothing unless InitVars runs
            ''' later. table.DataSet must not be Nothing, or the comparisons below throw
            ''' NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when they differ from the
                ' DataSet's. A value left unset keeps following the owning DataSet's setting
                ' rather than being pinned.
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
            
            ''' <summary>
            ''' The base constructor restores the columns from the serialized data, so InitVars only
            ''' binds the fields to them by name. Calling InitClass here would try to add the same
            ''' columns a second time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the cached field, so it is Nothing if neither InitClass
            ''' nor InitVars has run for this instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCycle
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoBizDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBoBizDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoLstBizDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBoLstBizDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoLstLstBizDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBoLstLstBizDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OptSeqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOptSeq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurSeqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCurSeq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EODLockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEODLock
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
            ''' Counts every row in the collection, including rows marked Deleted that are not yet
            ''' accepted. Two live rows plus one deleted row give three. Browsable(false) hides the
            ''' property from designer property grids.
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
            ''' An index outside zero to Count minus one throws from the Rows collection. The cast
            ''' holds because NewRowFromBuilder makes every row of this table typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _aaDORDAVIOCycleCalsavoRow
                Get
                    Return CType(Me.Rows(index),_aaDORDAVIOCycleCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised only by the OnRow overrides below, after the base
            ''' DataTable has raised its own untyped events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _aaDORDAVIOCycleCalsavoRowChanging As _aaDORDAVIOCycleCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _aaDORDAVIOCycleCalsavoRowChanged As _aaDORDAVIOCycleCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _aaDORDAVIOCycleCalsavoRowDeleting As _aaDORDAVIOCycleCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _aaDORDAVIOCycleCalsavoRowDeleted As _aaDORDAVIOCycleCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow. A row that belongs to another table, or
            ''' is already added, is rejected by Rows.Add with an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_aaDORDAVIOCycleCalsavoRow(ByVal row As _aaDORDAVIOCycleCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Arguments are placed in ItemArray in column order, so qCycle=3 lands in column 0 and
            ''' KeyInBy in column 9. A duplicate qCycle throws ConstraintException on add. Strings
            ''' longer than the column's MaxLength are rejected when ItemArray is set, before the
            ''' row reaches the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_aaDORDAVIOCycleCalsavoRow(ByVal qCycle As Short, ByVal Description As String, ByVal BoBizDate As Date, ByVal BoLstBizDate As Date, ByVal BoLstLstBizDate As Date, ByVal OptSeq As String, ByVal CurSeq As Integer, ByVal EODLock As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _aaDORDAVIOCycleCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds. The new row stays detached until Rows.Add.
                Dim row_aaDORDAVIOCycleCalsavoRow As _aaDORDAVIOCycleCalsavoRow = CType(Me.NewRow,_aaDORDAVIOCycleCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qCycle, Description, BoBizDate, BoLstBizDate, BoLstLstBizDate, OptSeq, CurSeq, EODLock, KeyInDate, KeyInBy}
                row_aaDORDAVIOCycleCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_aaDORDAVIOCycleCalsavoRow)
                Return row_aaDORDAVIOCycleCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCycle(ByVal qCycle As Short) As _aaDORDAVIOCycleCalsavoRow
                ' Rows.Find searches the primary key, which the constraint built in InitClass sets
                ' to qCycle alone. It returns Nothing when no row has that key, for example
                ' FindByqCycle(7) on a table holding only keys 1 and 2.
                Return CType(Me.Rows.Find(New Object() {qCycle}),_aaDORDAVIOCycleCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone makes its copy through CreateInstance and copies the schema but
                ' not the rows. InitVars then rebinds the clone's column fields by name, so its
                ' typed properties refer to its own Columns and not to this table's.
                Dim cln As _aaDORDAVIOCycleCalsavoDataTable = CType(MyBase.Clone,_aaDORDAVIOCycleCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base DataTable calls this whenever it needs a new empty table of the same
                ' type, such as in Clone, so the copy is a typed table and the cast in Clone
                ' holds.
                Return New _aaDORDAVIOCycleCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqCycle = MyBase.Columns("qCycle")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnBoBizDate = MyBase.Columns("BoBizDate")
                Me.columnBoLstBizDate = MyBase.Columns("BoLstBizDate")
                Me.columnBoLstLstBizDate = MyBase.Columns("BoLstLstBizDate")
                Me.columnOptSeq = MyBase.Columns("OptSeq")
                Me.columnCurSeq = MyBase.Columns("CurSeq")
                Me.columnEODLock = MyBase.Columns("EODLock")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes the ItemArray positions that
                ' Add_aaDORDAVIOCycleCalsavoRow relies on.
                Me.columnqCycle = New Global.System.Data.DataColumn("qCycle", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCycle)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnBoBizDate = New Global.System.Data.DataColumn("BoBizDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoBizDate)
                Me.columnBoLstBizDate = New Global.System.Data.DataColumn("BoLstBizDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoLstBizDate)
                Me.columnBoLstLstBizDate = New Global.System.Data.DataColumn("BoLstLstBizDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoLstLstBizDate)
                Me.columnOptSeq = New Global.System.Data.DataColumn("OptSeq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOptSeq)
                Me.columnCurSeq = New Global.System.Data.DataColumn("CurSeq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurSeq)
                Me.columnEODLock = New Global.System.Data.DataColumn("EODLock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEODLock)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this constraint the table's primary key, which FindByqCycle
                ' depends on. Adding a second row with a qCycle already present throws
                ' ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCycle}, true))
                ' Every column disallows DBNull. A row from New_aaDORDAVIOCycleCalsavoRow must have all ten
                ' values set before it is added, or the add fails.
                Me.columnqCycle.AllowDBNull = false
                Me.columnqCycle.Unique = true
                Me.columnDescription.AllowDBNull = false
                ' MaxLength applies only to these string columns: Description up to 500
                ' characters, OptSeq up to 25 and KeyInBy up to 20. A longer value is rejected
                ' when it is assigned.
                Me.columnDescription.MaxLength = 500
                Me.columnBoBizDate.AllowDBNull = false
                Me.columnBoLstBizDate.AllowDBNull = false
                Me.columnBoLstLstBizDate.AllowDBNull = false
                Me.columnOptSeq.AllowDBNull = false
                Me.columnOptSeq.MaxLength = 25
                Me.columnCurSeq.AllowDBNull = false
                Me.columnEODLock.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with this table's schema. It is not counted or findable
            ''' until it is passed to Add_aaDORDAVIOCycleCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_aaDORDAVIOCycleCalsavoRow() As _aaDORDAVIOCycleCalsavoRow
                Return CType(Me.NewRow,_aaDORDAVIOCycleCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _aaDORDAVIOCycleCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_aaDORDAVIOCycleCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me._aaDORDAVIOCycleCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _aaDORDAVIOCycleCalsavoRowChanged(Me, New _aaDORDAVIOCycleCalsavoRowChangeEvent(CType(e.Row,_aaDORDAVIOCycleCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._aaDORDAVIOCycleCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _aaDORDAVIOCycleCalsavoRowChanging(Me, New _aaDORDAVIOCycleCalsavoRowChangeEvent(CType(e.Row,_aaDORDAVIOCycleCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._aaDORDAVIOCycleCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _aaDORDAVIOCycleCalsavoRowDeleted(Me, New _aaDORDAVIOCycleCalsavoRowChangeEvent(CType(e.Row,_aaDORDAVIOCycleCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._aaDORDAVIOCycleCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _aaDORDAVIOCycleCalsavoRowDeleting(Me, New _aaDORDAVIOCycleCalsavoRowChangeEvent(CType(e.Row,_aaDORDAVIOCycleCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_aaDORDAVIOCycleCalsavoRow(ByVal row As _aaDORDAVIOCycleCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
