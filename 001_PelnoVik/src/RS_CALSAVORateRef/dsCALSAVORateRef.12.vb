' Defines two typed tables nested in the dsCALSAVORateRef dataset. The first supports typed row
' events, adding and removing rows, and XML schema export; its parameterless Add takes no column
' values. The second holds currency rate rows with a date, two currency IDs, an FXSource, buy and
' sell rates, and entry details, and can find a row by the first four. Both tables create their
' typed rows through NewRowFromBuilder and pass base DataTable row events on as typed events. The
' second keeps its DataColumn objects in private fields that InitVars fills by name, and Clone and
' the serialization constructor call InitVars after the base class has built the columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVORateRef
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGetPivotBenchmarkDataDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGetPivotBenchmarkDataRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base DataTable has processed the deletion,
            ''' carrying the typed row and the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPivotBenchmarkDataRowDeleted As spGetPivotBenchmarkDataRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetPivotBenchmarkDataRow(ByVal row As spGetPivotBenchmarkDataRow)
                ' Rows.Add throws if the row is already in a table, or if it was created by a
                ' different table, so the row should come from NewspGetPivotBenchmarkDataRow on
                ' this same instance.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGetPivotBenchmarkDataRow() As spGetPivotBenchmarkDataRow
                ' NewRow goes through NewRowFromBuilder below, so this cast to the typed row
                ' cannot fail for this table.
                Dim rowspGetPivotBenchmarkDataRow As spGetPivotBenchmarkDataRow = CType(Me.NewRow,spGetPivotBenchmarkDataRow)
                ' An empty ItemArray sets no column, so every column keeps the default value
                ' NewRow gave it; the row then enters Rows in the Added state.
                Dim columnValuesArray() As Object = New Object() {}
                rowspGetPivotBenchmarkDataRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGetPivotBenchmarkDataRow)
                Return rowspGetPivotBenchmarkDataRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema into an instance made by CreateInstance; InitVars
                ' is then called on the clone, not on Me, so any cached state belongs to the copy.
                Dim cln As spGetPivotBenchmarkDataDataTable = CType(MyBase.Clone,spGetPivotBenchmarkDataDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base DataTable calls this from Clone and Copy, so copies stay this typed
                ' class rather than a plain DataTable.
                Return New spGetPivotBenchmarkDataDataTable()
            End Function
            
            ''' <summary>
            ''' InitVars binds no fields for this table, so the call in Clone leaves the clone
            ''' exactly as MyBase.Clone produced it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGetPivotBenchmarkDataRow() As spGetPivotBenchmarkDataRow
                ' Returns a detached typed row with this table's schema; it is not in Rows until
                ' it is passed to AddspGetPivotBenchmarkDataRow, and it is dropped if never added.
                Return CType(Me.NewRow,spGetPivotBenchmarkDataRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable.NewRow and row loading both create rows through this method, so every
                ' row in this table is a spGetPivotBenchmarkDataRow and the casts in this class
                ' hold.
                Return New spGetPivotBenchmarkDataRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base DataTable, which uses it when it builds
                ' arrays of this table's rows.
                Return GetType(spGetPivotBenchmarkDataRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so DataTable-level RowChanged listeners are
                ' notified before the typed event. Testing the event's backing field skips
                ' building the event args when no handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.spGetPivotBenchmarkDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGetPivotBenchmarkDataRowChanged(Me, New spGetPivotBenchmarkDataRowChangeEvent(CType(e.Row,spGetPivotBenchmarkDataRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged, but raised before the change is applied; e.Action
                ' tells handlers whether it is an add, change, commit or rollback.
                MyBase.OnRowChanging(e)
                If (Not (Me.spGetPivotBenchmarkDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGetPivotBenchmarkDataRowChanging(Me, New spGetPivotBenchmarkDataRowChangeEvent(CType(e.Row,spGetPivotBenchmarkDataRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By now the row's RowState is Deleted, or Detached if it was added and never
                ' accepted, so handlers cannot read its current column values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGetPivotBenchmarkDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGetPivotBenchmarkDataRowDeleted(Me, New spGetPivotBenchmarkDataRowChangeEvent(CType(e.Row,spGetPivotBenchmarkDataRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised while the row's values can still be read, so handlers that need those
                ' values belong on the Deleting event, not the Deleted one.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGetPivotBenchmarkDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGetPivotBenchmarkDataRowDeleting(Me, New spGetPivotBenchmarkDataRowChangeEvent(CType(e.Row,spGetPivotBenchmarkDataRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGetPivotBenchmarkDataRow(ByVal row As spGetPivotBenchmarkDataRow)
                ' Rows.Remove takes the row out of the collection entirely instead of marking it
                ' Deleted, so a data adapter update will issue no delete for it; the row's Delete
                ' method is the way to record a deletion.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dsCALSAVORateRef is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVORateRef = New dsCALSAVORateRef()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first particle accepts zero or more inline schema elements; Decimal.MaxValue
                ' is how XmlSchemaParticle expresses an unbounded maxOccurs.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one diffgram element, which
                ' carries the row data, is required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute, so an instance must carry exactly the dataset's
                ' namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGetPivotBenchmarkDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The dataset schema is added only if no schema already in xs under the same
                ' target namespace serializes to the same bytes; a namespace absent from xs goes
                ' straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds this dataset schema's serialization and is written once; s2 is
                        ' truncated and refilled for each candidate schema in turn.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so only serializations of the same size
                            ' are scanned byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from both streams, and the loop stops
                                ' at the end of s1 or at the first pair that differs. Example: two
                                ' 400-byte schemas that differ at byte index 10 stop with
                                ' s1.Position at 11, so the check below fails and the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and type is returned
                                ' without adding dsSchema again; the Finally block still closes
                                ' both streams on this early return.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs whether the scan returns early, falls through to the next
                        ' candidate, or a Write throws, so neither memory stream is left open.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the target namespace or no candidate matched,
                ' so the dataset schema is registered before type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOCurrencyRateCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCurrencyRateCalsavoRow)
            
            ''' <summary>
            ''' Each column field caches the DataColumn of the same name, and the typed properties
            ''' below return it. InitVars fills these fields by name, leaving a field Nothing if the
            ''' table has no such column.
            ''' </summary>
            Private columnCurrencyDate As Global.System.Data.DataColumn
            
            Private columnqCommodityCurrID As Global.System.Data.DataColumn
            
            Private columnqPriceCurrID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' FXSource is a Short and is the fourth value of the lookup used by
            ''' FindByCurrencyDateqCommodityCurrIDqPriceCurrIDFXSource.
            ''' </summary>
            Private columnFXSource As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BuyRate and SellRate take Double values in the typed Add overload.
            ''' </summary>
            Private columnBuyRate As Global.System.Data.DataColumn
            
            Private columnSellRate As Global.System.Data.DataColumn
            
            Private columnCalcType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' KeyInDate and KeyInBy take a Date and a String, given with each row through the
            ''' typed Add overload.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOCurrencyRateCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source differs
                ' from its DataSet; otherwise this table keeps taking them from whichever DataSet
                ' holds it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString, so two separate
                ' CultureInfo objects for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from the
                ' DataSet's values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table and its columns from the serialized
                ' data; InitVars then binds the column fields to those restored columns, since
                ' nothing else here sets them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCurrencyDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCommodityCurrIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCommodityCurrID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qPriceCurrIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqPriceCurrID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXSourceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFXSource
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SellRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSellRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CalcTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCalcType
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
                    ' Rows.Count includes rows in the Deleted state until changes are accepted, so
                    ' this count can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOCurrencyRateCalsavoRow
                Get
                    ' Indexes Rows directly, so an out-of-range index throws, and a Deleted row
                    ' can be returned.
                    Return CType(Me.Rows(index),aaDORDAVIOCurrencyRateCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, declared with
            ''' aaDORDAVIOCurrencyRateCalsavoRowChangeEventHandler so handlers receive the typed
            ''' row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCurrencyRateCalsavoRowChanging As aaDORDAVIOCurrencyRateCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCurrencyRateCalsavoRowChanged As aaDORDAVIOCurrencyRateCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCurrencyRateCalsavoRowDeleting As aaDORDAVIOCurrencyRateCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCurrencyRateCalsavoRowDeleted As aaDORDAVIOCurrencyRateCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOCurrencyRateCalsavoRow(ByVal row As aaDORDAVIOCurrencyRateCalsavoRow)
                ' As with the other table, the row must come from this table's NewRow and must not
                ' already be in a table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOCurrencyRateCalsavoRow(ByVal CurrencyDate As Date, ByVal qCommodityCurrID As String, ByVal qPriceCurrID As String, ByVal FXSource As Short, ByVal BuyRate As Double, ByVal SellRate As Double, ByVal CalcType As Short, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOCurrencyRateCalsavoRow
                Dim rowaaDORDAVIOCurrencyRateCalsavoRow As aaDORDAVIOCurrencyRateCalsavoRow = CType(Me.NewRow,aaDORDAVIOCurrencyRateCalsavoRow)
                ' Values must follow the position of each column in the table, from CurrencyDate
                ' through KeyInBy; for example, a BuyRate of 1.25 lands in the fifth column.
                ' Setting ItemArray checks each value against its column's type and throws before
                ' Rows.Add on a mismatch.
                Dim columnValuesArray() As Object = New Object() {CurrencyDate, qCommodityCurrID, qPriceCurrID, FXSource, BuyRate, SellRate, CalcType, KeyInDate, KeyInBy}
                rowaaDORDAVIOCurrencyRateCalsavoRow.ItemArray = columnValuesArray
                ' Rows.Add enforces the table's constraints: with a primary key on the four lookup
                ' columns, a row that repeats an existing CurrencyDate, currency pair and FXSource
                ' throws a ConstraintException and is not added.
                Me.Rows.Add(rowaaDORDAVIOCurrencyRateCalsavoRow)
                Return rowaaDORDAVIOCurrencyRateCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByCurrencyDateqCommodityCurrIDqPriceCurrIDFXSource(ByVal CurrencyDate As Date, ByVal qCommodityCurrID As String, ByVal qPriceCurrID As String, ByVal FXSource As Short) As aaDORDAVIOCurrencyRateCalsavoRow
                ' Rows.Find matches the array against the primary key columns in key order, so the
                ' key must be CurrencyDate, qCommodityCurrID, qPriceCurrID and FXSource in that
                ' order. It returns Nothing when no row matches, and it throws
                ' MissingPrimaryKeyException if no key is set.
                Return CType(Me.Rows.Find(New Object() {CurrencyDate, qCommodityCurrID, qPriceCurrID, FXSource}),aaDORDAVIOCurrencyRateCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' InitVars rebinds the clone's column fields to the clone's own columns, so its
                ' column properties do not return Nothing.
                Dim cln As aaDORDAVIOCurrencyRateCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOCurrencyRateCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone and Copy produce this typed table rather than a plain
                ' DataTable.
                Return New aaDORDAVIOCurrencyRateCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looking columns up by name keeps the fields correct on instances whose columns
                ' were built by deserialization or cloning. A column that is renamed or missing
                ' leaves its field Nothing, and no error is raised.
                Me.columnCurrencyDate = MyBase.Columns("CurrencyDate")
                Me.columnqCommodityCurrID = MyBase.Columns("qCommodityCurrID")
                Me.columnqPriceCurrID = MyBase.Columns("qPriceCurrID")
                Me.columnFXSource = MyBase.Columns("FXSource")
                Me.columnBuyRate = MyBase.Columns("BuyRate")
                Me.columnSellRate = MyBase.Columns("SellRate")
                Me.columnCalcType = MyBase.Columns("CalcType")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
