' Defines two typed DataTable classes nested in the dsCALSAVOAccounting DataSet. The first table
' has no columns, and its rows carry no values; the second has a single read-only Date column,
' MinRollDate. Both work the same way: InitClass builds the columns during construction, and
' InitVars rebinds the column fields after Clone or deserialization. NewRowFromBuilder and
' GetRowType make DataTable produce the typed row class, and the On* overrides pass base row
' events on as typed events. GetTypedTableSchema supplies the XML schema used when a table is
' serialized on its own, and it adds the DataSet schema to the caller's set when no matching copy
' is already there.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOAccounting
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spCreateFeeAccrualJournalPMEOMDataTable
        Inherits Global.System.Data.TypedTableBase(Of spCreateFeeAccrualJournalPMEOMRow)
        
        ''' <summary>
        ''' Creates a row, fills it from an empty value array, and attaches it. Attaching it raises
        ''' the changing and changed events handled further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspCreateFeeAccrualJournalPMEOMRow() As spCreateFeeAccrualJournalPMEOMRow
            Dim rowspCreateFeeAccrualJournalPMEOMRow As spCreateFeeAccrualJournalPMEOMRow = CType(Me.NewRow,spCreateFeeAccrualJournalPMEOMRow)
            ' New Object(-1) {} is a zero-length array, which matches this table's zero columns.
            ' ItemArray rejects an array longer than the column count, so any added element would
            ' fail here.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowspCreateFeeAccrualJournalPMEOMRow.ItemArray = columnValuesArray
            ' The row is attached only after its values are set, so handlers of the row events see
            ' it already filled.
            Me.Rows.Add(rowspCreateFeeAccrualJournalPMEOMRow)
            Return rowspCreateFeeAccrualJournalPMEOMRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a fresh instance that CreateInstance makes, but it
        ''' copies no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spCreateFeeAccrualJournalPMEOMDataTable = CType(MyBase.Clone,spCreateFeeAccrualJournalPMEOMDataTable)
            ' Rebinds any typed column fields to the clone's own columns. This table has none, so
            ' the call does nothing but keeps the same pattern as the other table.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable calls this when it needs a new table of the same kind, for example inside
        ''' Clone, so the result is this typed class and not a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spCreateFeeAccrualJournalPMEOMDataTable()
        End Function
        
        ''' <summary>
        ''' Left empty because there are no column fields to look up by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Left empty because the table defines no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' Returns a detached row. The caller must pass it to Rows.Add, or it never becomes part of
        ''' the table. The cast works because NewRow builds rows through NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspCreateFeeAccrualJournalPMEOMRow() As spCreateFeeAccrualJournalPMEOMRow
            Return CType(Me.NewRow,spCreateFeeAccrualJournalPMEOMRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this for every row it creates, including rows made by NewRow and rows
        ''' loaded from data. Overriding it is what makes every row in this table the typed row
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spCreateFeeAccrualJournalPMEOMRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, so internal row arrays are created with
        ''' this type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spCreateFeeAccrualJournalPMEOMRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, so the untyped RowChanged event fires before the typed
        ''' one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The implicit backing field of the event stays Nothing until a handler is attached.
            ' The typed argument object is built only when someone is listening.
            If (Not (Me.spCreateFeeAccrualJournalPMEOMRowChangedEvent) Is Nothing) Then
                RaiseEvent spCreateFeeAccrualJournalPMEOMRowChanged(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is committed. An exception thrown from a handler here stops the
        ''' change from being applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spCreateFeeAccrualJournalPMEOMRowChangingEvent) Is Nothing) Then
                RaiseEvent spCreateFeeAccrualJournalPMEOMRowChanging(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row is deleted. e.Row is still the deleted row object, so the cast to the
        ''' typed row holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spCreateFeeAccrualJournalPMEOMRowDeletedEvent) Is Nothing) Then
                RaiseEvent spCreateFeeAccrualJournalPMEOMRowDeleted(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spCreateFeeAccrualJournalPMEOMRowDeletingEvent) Is Nothing) Then
                RaiseEvent spCreateFeeAccrualJournalPMEOMRowDeleting(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted.
        ''' No pending deletion remains for a later update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespCreateFeeAccrualJournalPMEOMRow(ByVal row As spCreateFeeAccrualJournalPMEOMRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type that XmlSchemaProviderAttribute asks for when the table is
        ''' serialized by itself. The type is a sequence of wildcards plus two fixed attributes, and
        ''' the full DataSet schema is registered in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A whole DataSet instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' The first wildcard allows zero or more elements from the XML Schema namespace. Lax
            ' processing validates them only when a matching declaration is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' is where DataTable writes its row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes let a reader map the XML back to
            ' this DataSet namespace and this table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spCreateFeeAccrualJournalPMEOMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds a schema for the same target namespace does the code look
            ' for an identical one, so the same schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serializes the DataSet schema once into s1 so each candidate in xs can be
                    ' compared with it byte for byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so leftover bytes from
                        ' the previous schema cannot affect the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A difference in length rules a candidate out straight away; only
                        ' same-length candidates are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream while they agree. The loop body is
                            ' empty because all the work is done in the condition, and it stops at
                            ' the end of s1 or at the first differing pair.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 was read to its end, the candidate counts as a match. The
                            ' type is returned without adding anything to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed however the loop ends, including the early return
                    ' inside it.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No existing schema in the namespace matched, or none existed, so the DataSet schema
            ' is added here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spCreateFeeAccrualPMEOMPmtJournalDataTable
        Inherits Global.System.Data.TypedTableBase(Of spCreateFeeAccrualPMEOMPmtJournalRow)
        
        ''' <summary>
        ''' Holds the MinRollDate column. InitClass creates it, and InitVars finds it again by name
        ''' after Clone or deserialization.
        ''' </summary>
        Private columnMinRollDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The column is built between BeginInit and EndInit, so it is added while the table is
        ''' still being initialized.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spCreateFeeAccrualPMEOMPmtJournal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table. CaseSensitive, Locale and Namespace are set only
        ''' when they differ from the table's DataSet, so otherwise they keep following the
        ''' DataSet's values. table.DataSet must not be Nothing, because its properties are read
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two equal cultures given by different
            ' objects do not count as different.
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
        ''' The base constructor restores the columns from serialized data. InitVars then points
        ''' columnMinRollDate at the restored column, since InitClass does not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinRollDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinRollDate
            End Get
        End Property
        
        ''' <summary>
        ''' Not shown in designers. It returns the number of rows in Rows, including rows marked
        ''' Deleted.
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
        ''' Typed indexer over Rows. An index outside 0 to Count - 1 fails in the Rows collection
        ''' before the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateFeeAccrualPMEOMPmtJournalRow
            Get
                Return CType(Me.Rows(index),spCreateFeeAccrualPMEOMPmtJournalRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events carry the typed row. They are raised only from the On* overrides
        ''' below, after the matching base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateFeeAccrualPMEOMPmtJournalRowChanging As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateFeeAccrualPMEOMPmtJournalRowChanged As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateFeeAccrualPMEOMPmtJournalRowDeleting As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateFeeAccrualPMEOMPmtJournalRowDeleted As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row the caller already made, usually one from
        ''' NewspCreateFeeAccrualPMEOMPmtJournalRow. A row that belongs to another table or is
        ''' already attached is rejected by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspCreateFeeAccrualPMEOMPmtJournalRow(ByVal row As spCreateFeeAccrualPMEOMPmtJournalRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call. For a Date value d, the array {d} fills
        ''' column 0, which InitClass made MinRollDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspCreateFeeAccrualPMEOMPmtJournalRow(ByVal MinRollDate As Date) As spCreateFeeAccrualPMEOMPmtJournalRow
            Dim rowspCreateFeeAccrualPMEOMPmtJournalRow As spCreateFeeAccrualPMEOMPmtJournalRow = CType(Me.NewRow,spCreateFeeAccrualPMEOMPmtJournalRow)
            Dim columnValuesArray() As Object = New Object() {MinRollDate}
            ' The value is set while the row is still detached. This matters because the column is
            ' read-only, and values on rows already in the table cannot be changed through it.
            rowspCreateFeeAccrualPMEOMPmtJournalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspCreateFeeAccrualPMEOMPmtJournalRow)
            Return rowspCreateFeeAccrualPMEOMPmtJournalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' After the base copies the schema, InitVars binds columnMinRollDate to the clone's
            ' own MinRollDate column, so MinRollDateColumn on the clone returns a column the clone
            ' actually holds.
            Dim cln As spCreateFeeAccrualPMEOMPmtJournalDataTable = CType(MyBase.Clone,spCreateFeeAccrualPMEOMPmtJournalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by DataTable when it needs a new empty table of this kind, for example inside
        ''' Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spCreateFeeAccrualPMEOMPmtJournalDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks the column up by name. If no column is named MinRollDate, the field becomes
            ' Nothing.
            Me.columnMinRollDate = MyBase.Columns("MinRollDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' A Date column with no expression, mapped to an XML element when the table is written
            ' as XML.
            Me.columnMinRollDate = New Global.System.Data.DataColumn("MinRollDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinRollDate)
            ' Read-only: once a row is in the table, assigning to this column raises an exception.
            ' Values have to be set before the row is added.
            Me.columnMinRollDate.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose MinRollDate is still unset. The caller sets it before
        ''' adding the row, because the read-only rule applies once the row is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspCreateFeeAccrualPMEOMPmtJournalRow() As spCreateFeeAccrualPMEOMPmtJournalRow
            Return CType(Me.NewRow,spCreateFeeAccrualPMEOMPmtJournalRow)
        End Function
        
        ''' <summary>
        ''' Every row DataTable creates for this table, from NewRow or from loading, goes through
        ''' here and becomes the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spCreateFeeAccrualPMEOMPmtJournalRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives DataTable the typed row class to use for its internal row storage.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spCreateFeeAccrualPMEOMPmtJournalRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged fires first. The typed event follows only when its backing field has
        ''' handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowChangedEvent) Is Nothing) Then
                RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowChanged(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed counterpart of RowChanging, raised before the change is committed. A handler that
        ''' throws stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowChangingEvent) Is Nothing) Then
                RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowChanging(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion. e.Row is the deleted row, so only its original values can still
        ''' be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowDeletedEvent) Is Nothing) Then
                RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowDeleted(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowDeletingEvent) Is Nothing) Then
                RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowDeleting(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
