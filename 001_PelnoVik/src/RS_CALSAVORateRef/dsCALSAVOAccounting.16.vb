' Two typed tables nested in the dsCALSAVOAccounting dataset. The first defines no columns; the
' second holds one read-only Date column, MinRollDate. Each table makes its own row type through
' NewRowFromBuilder and turns the base DataTable row events into typed events that carry the typed
' row. The second table caches its column in a field, which InitClass sets when the table is
' constructed and InitVars sets again after Clone or deserialization. GetTypedTableSchema gives
' XML serialization the table's schema type and adds the dataset's schema to the caller's schema
' set unless a matching copy is found there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spCreateFeeAccrualJournalPMEOMDataTable
            Inherits Global.System.Data.TypedTableBase(Of spCreateFeeAccrualJournalPMEOMRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCreateFeeAccrualJournalPMEOMRow() As spCreateFeeAccrualJournalPMEOMRow
                ' The cast holds because NewRowFromBuilder below makes every row of this table the
                ' typed row class.
                Dim rowspCreateFeeAccrualJournalPMEOMRow As spCreateFeeAccrualJournalPMEOMRow = CType(Me.NewRow,spCreateFeeAccrualJournalPMEOMRow)
                ' New Object(-1) {} is a zero-length array. This table defines no columns, so
                ' assigning it to ItemArray sets no values and the row is added empty.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspCreateFeeAccrualJournalPMEOMRow.ItemArray = columnValuesArray
                ' Adding the row attaches it and raises the Changing/Changed events with action
                ' Add, which the overrides below pass on as typed events.
                Me.Rows.Add(rowspCreateFeeAccrualJournalPMEOMRow)
                Return rowspCreateFeeAccrualJournalPMEOMRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the copy through CreateInstance, so the result is this typed
                ' class and the cast succeeds. InitVars then runs on the copy.
                Dim cln As spCreateFeeAccrualJournalPMEOMDataTable = CType(MyBase.Clone,spCreateFeeAccrualJournalPMEOMDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' DataTable calls this from Clone and Copy to get a new table of the same typed
                ' class instead of a plain DataTable.
                Return New spCreateFeeAccrualJournalPMEOMDataTable()
            End Function
            
            ''' <summary>
            ''' Empty because this table caches no column fields, so nothing needs rebinding after
            ''' Clone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Adds no columns, which is why both Add and NewRow here produce rows without values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCreateFeeAccrualJournalPMEOMRow() As spCreateFeeAccrualJournalPMEOMRow
                ' The row returned is detached. It is not in Rows until the caller adds it, for
                ' example through Rows.Add.
                Return CType(Me.NewRow,spCreateFeeAccrualJournalPMEOMRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable calls this for every row it creates, which is what makes the typed
                ' casts in this class valid.
                Return New spCreateFeeAccrualJournalPMEOMRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base DataTable which row class to use when it builds typed arrays of
                ' rows.
                Return GetType(spCreateFeeAccrualJournalPMEOMRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers on the untyped RowChanged event see the
                ' change before the typed handlers do.
                MyBase.OnRowChanged(e)
                ' The Event-suffixed field is the delegate behind the typed event. It is Nothing
                ' when no handler is attached, and in that case no typed argument object is
                ' created.
                If (Not (Me.spCreateFeeAccrualJournalPMEOMRowChangedEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualJournalPMEOMRowChanged(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Changing is raised before the change is committed, so a handler can still stop
                ' it by throwing.
                MyBase.OnRowChanging(e)
                If (Not (Me.spCreateFeeAccrualJournalPMEOMRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualJournalPMEOMRowChanging(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleted fires after the row state becomes Deleted, so handlers should not read
                ' current column values of e.Row.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spCreateFeeAccrualJournalPMEOMRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualJournalPMEOMRowDeleted(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires while the row still holds its values, which makes it the last
                ' point where handlers can read them.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spCreateFeeAccrualJournalPMEOMRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualJournalPMEOMRowDeleting(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCreateFeeAccrualJournalPMEOMRow(ByVal row As spCreateFeeAccrualJournalPMEOMRow)
                ' Rows.Remove deletes the row and accepts the change at once, so it is not kept as
                ' a Deleted row for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XmlSchemaProviderAttribute asks for when this table
                ' is serialized on its own.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' so an inline schema can come before the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only when a matching schema
                ' declaration is available.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes elements from the diffgram namespace. With MinOccurs 1
                ' it is required, and there the table's rows are written.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The namespace and tableTypeName attributes carry fixed values, so a reader can
                ' tell which dataset namespace and which table class the XML belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spCreateFeeAccrualJournalPMEOMDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is what must end up in xs so the wildcard content can be
                ' resolved.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison below runs only when xs already holds a schema with the same
                ' target namespace. Otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the serialized dataset schema once, and each candidate in xs is
                        ' compared against it.
                        dsSchema.Write(s1)
                        ' Several schemas can share one target namespace, so each of them is
                        ' checked in turn.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused, so it is truncated before each candidate is written,
                            ' and bytes from the previous candidate do not remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ are skipped without reading
                            ' their bytes.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left them at their
                                ' ends.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass. The loop stops at the
                                ' first pair that differs or when s1's position reaches its
                                ' length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' This position test is the whole decision. When it passes, the
                                ' schema is treated as already present, and the type returns
                                ' without adding anything to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every path, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate was judged equal, or when xs had no schema for the
                ' namespace. The dataset schema is then added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spCreateFeeAccrualPMEOMPmtJournalDataTable
            Inherits Global.System.Data.TypedTableBase(Of spCreateFeeAccrualPMEOMPmtJournalRow)
            
            ''' <summary>
            ''' Cached reference to the MinRollDate column. InitClass sets it when the table is
            ''' built, and InitVars binds it again by name after Clone or deserialization.
            ''' </summary>
            Private columnMinRollDate As Global.System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The order here matters: TableName is set first, then the columns are created
                ' between BeginInit and EndInit.
                MyBase.New
                Me.TableName = "spCreateFeeAccrualPMEOMPmtJournal"
                ' BeginInit defers applying column settings until EndInit, so InitClass can add
                ' columns and set their properties as one batch.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an untyped table but creates no columns and
                ' copies no rows.
                MyBase.New
                Me.TableName = table.TableName
                ' The table passed in must belong to a DataSet, since its DataSet's settings are
                ' read. CaseSensitive is copied only when it differs from the dataset's, so
                ' otherwise the value still comes from the dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, and the table's locale is copied
                ' only when it differs from the dataset's.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they have no
                ' dataset-level counterpart.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' only looks up the existing column by name instead of calling InitClass.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MinRollDateColumn() As Global.System.Data.DataColumn
                Get
                    ' This is Nothing if InitVars ran on a table with no column named MinRollDate.
                    Return Me.columnMinRollDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows in the Deleted state.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateFeeAccrualPMEOMPmtJournalRow
                Get
                    ' An index outside 0 to Count-1 makes Rows throw. The cast is valid because
                    ' every row is created as the typed row class.
                    Return CType(Me.Rows(index),spCreateFeeAccrualPMEOMPmtJournalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the DataTable row events and are raised by the On*
            ''' overrides below, always after the base handlers.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualPMEOMPmtJournalRowChanging As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualPMEOMPmtJournalRowChanged As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualPMEOMPmtJournalRowDeleting As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualPMEOMPmtJournalRowDeleted As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCreateFeeAccrualPMEOMPmtJournalRow(ByVal row As spCreateFeeAccrualPMEOMPmtJournalRow)
                ' The row is expected to come from this table's NewRow. Rows.Add throws if the row
                ' already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCreateFeeAccrualPMEOMPmtJournalRow(ByVal MinRollDate As Date) As spCreateFeeAccrualPMEOMPmtJournalRow
                ' Combines NewRow, setting values and Rows.Add, then returns the row that was
                ' added.
                Dim rowspCreateFeeAccrualPMEOMPmtJournalRow As spCreateFeeAccrualPMEOMPmtJournalRow = CType(Me.NewRow,spCreateFeeAccrualPMEOMPmtJournalRow)
                ' Values in ItemArray map to columns by position, so the single element lands in
                ' MinRollDate, the table's only column.
                Dim columnValuesArray() As Object = New Object() {MinRollDate}
                ' The value is set on the row while it is still detached, before Rows.Add.
                rowspCreateFeeAccrualPMEOMPmtJournalRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspCreateFeeAccrualPMEOMPmtJournalRow)
                Return rowspCreateFeeAccrualPMEOMPmtJournalRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spCreateFeeAccrualPMEOMPmtJournalDataTable = CType(MyBase.Clone,spCreateFeeAccrualPMEOMPmtJournalDataTable)
                ' InitVars points columnMinRollDate at the clone's own column. Without it, the
                ' field would still refer to the original table's column.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class here makes MyBase.Clone produce a
                ' spCreateFeeAccrualPMEOMPmtJournalDataTable, which the cast in Clone needs.
                Return New spCreateFeeAccrualPMEOMPmtJournalDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookup is by the column name that InitClass uses, so both names must change
                ' together.
                Me.columnMinRollDate = MyBase.Columns("MinRollDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' No expression is given, so this is a plain stored Date column.
                ' MappingType.Element writes it as a child element in XML.
                Me.columnMinRollDate = New Global.System.Data.DataColumn("MinRollDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinRollDate)
                ' The column is read-only, so callers cannot edit MinRollDate through the row; its
                ' value is expected to come from Add or from loading data.
                Me.columnMinRollDate.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCreateFeeAccrualPMEOMPmtJournalRow() As spCreateFeeAccrualPMEOMPmtJournalRow
                ' Returns a detached row with MinRollDate unset. The row joins the table only when
                ' passed to AddspCreateFeeAccrualPMEOMPmtJournalRow or Rows.Add.
                Return CType(Me.NewRow,spCreateFeeAccrualPMEOMPmtJournalRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates goes through here, which keeps the typed casts in
                ' Item and the event overrides valid.
                Return New spCreateFeeAccrualPMEOMPmtJournalRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base DataTable uses this type when it creates typed row arrays, for example
                ' from Select.
                Return GetType(spCreateFeeAccrualPMEOMPmtJournalRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Untyped RowChanged handlers run first, then the typed event is raised with the
                ' row cast to its typed class.
                MyBase.OnRowChanged(e)
                ' The typed argument object is built only when a handler is attached to the typed
                ' event.
                If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowChangedEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowChanged(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging runs before the proposed value is committed, so a handler that
                ' throws here stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowChanging(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time RowDeleted is raised the row is already marked Deleted, so its
                ' current values can no longer be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowDeleted(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowDeleting is raised while the row still holds its values, so typed handlers
                ' can read MinRollDate here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowDeleting(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
