' Defines typed DataTable classes nested in the dsCALSAVOCommon data set: a table of holiday dates
' for each stock, keyed on stock code plus date, and a table of company details exposed through
' typed column properties. Each table keeps its columns in fields that InitClass fills while
' building the schema and that InitVars fills again by column name after cloning or
' deserialization, so every typed column accessor depends on one of the two having run.
' NewRowFromBuilder makes NewRow return the typed row, and the casts in the adders, the indexer
' and the event raisers rely on that. Row events from DataTable are passed on as typed events
' after the base handler has run. A shared schema method describes the holiday table for XML
' serialization and adds the data set's schema to the caller's schema set unless a matching copy
' is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.Data


Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOCommon
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOSecurityHolidayCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOSecurityHolidayCalsavoRow)
            
            ''' <summary>
            ''' Indexes by position in the Rows collection, not by key, so the same index can return
            ''' a different row after rows are added or removed; an index outside 0 to Count - 1
            ''' fails in DataRowCollection. The cast succeeds because NewRowFromBuilder makes every
            ''' row in this table the typed row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSecurityHolidayCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOSecurityHolidayCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, raised from the OnRow overrides
            ''' below. Handlers receive the row already cast together with the DataRowAction taken
            ''' from the base event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSecurityHolidayCalsavoRowChanging As aaDORDAVIOSecurityHolidayCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSecurityHolidayCalsavoRowChanged As aaDORDAVIOSecurityHolidayCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSecurityHolidayCalsavoRowDeleting As aaDORDAVIOSecurityHolidayCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSecurityHolidayCalsavoRowDeleted As aaDORDAVIOSecurityHolidayCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller built, normally with NewaaDORDAVIOSecurityHolidayCalsavoRow.
            ''' Rows.Add applies the table's constraints, so a row that repeats an existing stock
            ''' code and holiday date pair is rejected and is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOSecurityHolidayCalsavoRow(ByVal row As aaDORDAVIOSecurityHolidayCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call and returns the attached row so the caller can
            ''' keep using it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOSecurityHolidayCalsavoRow(ByVal qStockCode As String, ByVal HolidayDate As Date, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOSecurityHolidayCalsavoRow
                Dim rowaaDORDAVIOSecurityHolidayCalsavoRow As aaDORDAVIOSecurityHolidayCalsavoRow = CType(Me.NewRow,aaDORDAVIOSecurityHolidayCalsavoRow)
                ' The array order must match the column order set in InitClass: qStockCode,
                ' HolidayDate, KeyInDate, KeyInBy. If the columns are reordered or added there,
                ' this array and the parameter list must change with them, or values land in the
                ' wrong columns.
                Dim columnValuesArray() As Object = New Object() {qStockCode, HolidayDate, KeyInDate, KeyInBy}
                ' Assigning ItemArray applies the column rules as each value is set, so a stock
                ' code or KeyInBy value longer than 50 characters is refused here, before the row
                ' reaches Rows.Add.
                rowaaDORDAVIOSecurityHolidayCalsavoRow.ItemArray = columnValuesArray
                ' Adding to the collection checks the unique key on stock code plus holiday date
                ' and raises the RowChanging and RowChanged events, which OnRowChanging and
                ' OnRowChanged pass on as the typed events.
                Me.Rows.Add(rowaaDORDAVIOSecurityHolidayCalsavoRow)
                Return rowaaDORDAVIOSecurityHolidayCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key that InitClass declares through Constraint1.
            ''' Returns Nothing when no row has that stock code and holiday date, so callers must
            ''' test the result before using it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStockCodeHolidayDate(ByVal qStockCode As String, ByVal HolidayDate As Date) As aaDORDAVIOSecurityHolidayCalsavoRow
                ' Find takes the key values in the order of the key columns, code first and date
                ' second. Swapping them would compare a date against the string column.
                Return CType(Me.Rows.Find(New Object() {qStockCode, HolidayDate}),aaDORDAVIOSecurityHolidayCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new table created through CreateInstance,
            ''' which is why the cast to the typed table succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As aaDORDAVIOSecurityHolidayCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOSecurityHolidayCalsavoDataTable)
                ' The clone's column fields are not yet bound to its own columns, so InitVars
                ' looks them up by name. Without this call the typed column accessors on the clone
                ' would not refer to the clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by DataTable when it needs a fresh empty table, as in Clone, so the copy is
            ''' this typed class rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New aaDORDAVIOSecurityHolidayCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the column fields to columns that already exist, by name. The names must match
            ''' those used in InitClass exactly; a name that does not match leaves its field as
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnHolidayDate = MyBase.Columns("HolidayDate")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Builds the schema from scratch. Each column is created, stored in its field and
            ''' added to Columns in the order that the ItemArray in the add overload expects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnHolidayDate = New DataColumn("HolidayDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnHolidayDate)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final argument True makes the constraint the primary key. The table
                ' therefore accepts each stock code and holiday date pair only once, and Rows.Find
                ' in FindByqStockCodeHolidayDate works on these two columns.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode, Me.columnHolidayDate}, true))
                ' Every column refuses DBNull, so a row built with NewRow must have all four
                ' values set before it is added. Both string columns are limited to 50 characters.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnHolidayDate.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with the table's schema. It is not in Rows until it is
            ''' passed to AddaaDORDAVIOSecurityHolidayCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOSecurityHolidayCalsavoRow() As aaDORDAVIOSecurityHolidayCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOSecurityHolidayCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Because of this override, NewRow yields the typed row. The casts in Item, the
                ' add overload, NewaaDORDAVIOSecurityHolidayCalsavoRow and the event overrides depend on
                ' it.
                Return New aaDORDAVIOSecurityHolidayCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells DataTable which class its rows are, and it has to agree with the type
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOSecurityHolidayCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers are notified before the
            ''' typed event. The typed event is raised only while at least one handler is attached,
            ''' which avoids building the event argument otherwise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOSecurityHolidayCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSecurityHolidayCalsavoRowChanged(Me, New aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityHolidayCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same order as OnRowChanged: the base RowChanging notification comes first, then the
            ''' typed event with the row that is about to change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOSecurityHolidayCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSecurityHolidayCalsavoRowChanging(Me, New aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityHolidayCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted. The row passed on is in the deleted state, so reading
            ''' its current values at that point fails in DataRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOSecurityHolidayCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSecurityHolidayCalsavoRowDeleted(Me, New aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityHolidayCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the deletion takes effect, so handlers can still read the row's
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOSecurityHolidayCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSecurityHolidayCalsavoRowDeleting(Me, New aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityHolidayCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the row out of the collection at once. Unlike calling Delete on the row, this
            ''' leaves no deleted-row state behind for a later update to act on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOSecurityHolidayCalsavoRow(ByVal row As aaDORDAVIOSecurityHolidayCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns the XML schema type for this table, for use by XML serialization. The type
            ''' allows any number of elements from the XML Schema namespace, optional because
            ''' MinOccurs is 0, followed by one required element from the DiffGram namespace. It
            ''' also carries fixed namespace and tableTypeName attributes that identify the table.
            ''' The data set's own schema is added to xs as a side effect unless an equal copy is
            ''' already registered.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded maximum count of elements.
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
                ' The fixed namespace is read from a new data set instance. It stays in step with
                ' dsCALSAVOCommon without repeating the namespace string here.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed table type name lets a reader of the schema tell which typed table
                ' class the content belongs to.
                attribute2.FixedValue = "aaDORDAVIOSecurityHolidayCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The data set schema is written out and compared before it is added, because the
                ' same schema may already be in xs when several tables of this data set are
                ' serialized together.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds no schema for this target namespace there is nothing to compare,
                ' and control passes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the data set's schema once into s1; each candidate schema
                        ' with the same target namespace is then written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before reusing it for each candidate. Without this, bytes
                            ' left over from an earlier and longer candidate would inflate the
                            ' length and break the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for most non-matching
                            ' schemas; for example, a 4096-byte s1 against a 4100-byte candidate
                            ' moves straight on to the next candidate.
                            If (s1.Length = s2.Length) Then
                                ' Writing left both streams positioned at their ends, so both are
                                ' rewound before they are read byte by byte.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the end of
                                ' s1 or at the first read where the two bytes differ. The loop
                                ' body is empty because the condition does all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If the loop ended with s1 at its end, the candidate counts as a
                                ' match and the method returns the type without adding the schema
                                ' a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or no candidate matched. The
                ' data set schema is added so the table type's content can be resolved against it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOCompanyCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOCompanyCalsavoRow)
            
            ''' <summary>
            ''' Creates a standalone empty table. The name is set first, then InitClass builds the
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOCompanyCalsavo"
                ' BeginInit and EndInit bracket InitClass so the schema is finished in a single
                ' initialization step rather than being checked piece by piece as columns and
                ' constraints are added.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, without its columns or rows. It
            ''' requires table.DataSet to be set; a table not in a data set makes the comparisons
            ''' below fail with a null reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its data set's value. Otherwise this table keeps following whatever
                ' its own data set provides.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, which gives the culture name. A table
                ' whose culture name matches the data set's is treated as inheriting the locale,
                ' and one whose name differs has its locale copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no data-set-level value to inherit, so they are
                ' copied as they are.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is rebuilt from binary serialization. The base constructor
            ''' restores the columns and rows, and InitVars then binds the column fields to them by
            ''' name, since InitClass does not run on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns a field that is set only by InitClass or InitVars.
            ''' Reading a column property before either has run, or after a column was renamed
            ''' without updating InitVars, returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCompanyIDColumn() As DataColumn
                Get
                    Return Me.columnqCompanyID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CompanyCodeColumn() As DataColumn
                Get
                    Return Me.columnCompanyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CompanyNameColumn() As DataColumn
                Get
                    Return Me.columnCompanyName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RegisterRefColumn() As DataColumn
                Get
                    Return Me.columnRegisterRef
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BizTypeColumn() As DataColumn
                Get
                    Return Me.columnBizType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AddressColumn() As DataColumn
                Get
                    Return Me.columnAddress
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Address1Column() As DataColumn
                Get
                    Return Me.columnAddress1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Address2Column() As DataColumn
                Get
                    Return Me.columnAddress2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCityIDColumn() As DataColumn
                Get
                    Return Me.columnqCityID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PostCodeColumn() As DataColumn
                Get
                    Return Me.columnPostCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStateIDColumn() As DataColumn
                Get
                    Return Me.columnqStateID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StateCodeColumn() As DataColumn
                Get
                    Return Me.columnStateCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CountryCodeColumn() As DataColumn
                Get
                    Return Me.columnCountryCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TelColumn() As DataColumn
                Get
                    Return Me.columnTel
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FaxColumn() As DataColumn
                Get
                    Return Me.columnFax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailColumn() As DataColumn
                Get
                    Return Me.columnEmail
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WebsiteColumn() As DataColumn
                Get
                    Return Me.columnWebsite
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CompanyLogoColumn() As DataColumn
                Get
                    Return Me.columnCompanyLogo
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate and KeyInBy have the same names as columns in the holiday table, but each
            ''' table keeps its own fields and DataColumn objects, so a column taken from one table
            ''' cannot be used to index rows of the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
