' Defines two typed in-memory tables inside a typed DataSet. One holds currency rates keyed by
' date, currency pair and FX source. The other holds basket entries keyed by value date, index
' benchmark and stock code. Each table builds its columns, key and column limits once in InitClass
' and keeps direct references to those columns in private fields; InitVars rebinds those fields by
' column name when the columns come from a clone or from deserialization. Typed add, find and
' remove methods wrap the untyped row collection, the row-change overrides pass each base
' notification on to typed events, and a shared schema method describes a table to XML
' serialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVORateRef
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOCurrencyRateCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCurrencyRateCalsavoRow)
            
            ''' <summary>
            ''' Builds the nine columns in a fixed order, which any ItemArray for this table must
            ''' follow, and then the key and column limits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnCurrencyDate = New Global.System.Data.DataColumn("CurrencyDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrencyDate)
                Me.columnqCommodityCurrID = New Global.System.Data.DataColumn("qCommodityCurrID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCommodityCurrID)
                Me.columnqPriceCurrID = New Global.System.Data.DataColumn("qPriceCurrID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPriceCurrID)
                Me.columnFXSource = New Global.System.Data.DataColumn("FXSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXSource)
                Me.columnBuyRate = New Global.System.Data.DataColumn("BuyRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyRate)
                Me.columnSellRate = New Global.System.Data.DataColumn("SellRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSellRate)
                Me.columnCalcType = New Global.System.Data.DataColumn("CalcType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCalcType)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The unique constraint is created as the primary key (last argument true), so
                ' Rows.Find works on CurrencyDate, qCommodityCurrID, qPriceCurrID and FXSource, in
                ' that order. Example: two rows with the same date and pair but FXSource 1 and 2
                ' can both be added, while a second row that matches all four values makes
                ' Rows.Add throw a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCurrencyDate, Me.columnqCommodityCurrID, Me.columnqPriceCurrID, Me.columnFXSource}, true))
                ' Every column rejects DBNull, so a new row needs a value in each column before it
                ' is added, or the add fails with a NoNullAllowedException.
                Me.columnCurrencyDate.AllowDBNull = false
                Me.columnqCommodityCurrID.AllowDBNull = false
                ' MaxLength counts characters: both currency ID columns take at most 3, so "ABC"
                ' fits and "ABCD" is rejected, and KeyInBy takes at most 20.
                Me.columnqCommodityCurrID.MaxLength = 3
                Me.columnqPriceCurrID.AllowDBNull = false
                Me.columnqPriceCurrID.MaxLength = 3
                Me.columnFXSource.AllowDBNull = false
                Me.columnBuyRate.AllowDBNull = false
                Me.columnSellRate.AllowDBNull = false
                Me.columnCalcType.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row already shaped for this table; it is not in Rows until it is
            ''' added, and all its non-null columns must be filled first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOCurrencyRateCalsavoRow() As aaDORDAVIOCurrencyRateCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOCurrencyRateCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this for each row it creates, so every row here is the typed
            ''' class; the cast in NewaaDORDAVIOCurrencyRateCalsavoRow and the casts in the event
            ''' overrides depend on this.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOCurrencyRateCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, so rows and row arrays it creates
            ''' internally match the casts used by the typed members.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOCurrencyRateCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Each of the four notification overrides runs the base handler first, so the standard
            ''' DataTable event fires before the typed one. The typed event is raised only when a
            ''' handler is attached, which avoids allocating the event-args object otherwise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event stays Nothing until a handler subscribes.
                If (Not (Me.aaDORDAVIOCurrencyRateCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOCurrencyRateCalsavoRowChanged(Me, New aaDORDAVIOCurrencyRateCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyRateCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Changing fires before the new values are committed, so an exception thrown by a
                ' typed handler here stops the change, as it would in the base RowChanging event.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOCurrencyRateCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOCurrencyRateCalsavoRowChanging(Me, New aaDORDAVIOCurrencyRateCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyRateCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleted fires after the row is marked deleted; reading its current values at
                ' that point throws DeletedRowInaccessibleException, so handlers must read the
                ' Original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOCurrencyRateCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOCurrencyRateCalsavoRowDeleted(Me, New aaDORDAVIOCurrencyRateCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyRateCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOCurrencyRateCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOCurrencyRateCalsavoRowDeleting(Me, New aaDORDAVIOCurrencyRateCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyRateCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of leaving a Deleted
            ''' row behind, so row-state tracking records no deletion for it; passing a row that is
            ''' not in this table raises an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOCurrencyRateCalsavoRow(ByVal row As aaDORDAVIOCurrencyRateCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XML serialization calls this through the schema-provider attribute to describe one
            ''' table. It builds a complex type whose sequence allows any number of XML Schema
            ''' elements followed by at least one diffgram element, both processed laxly, and fixes
            ''' two attributes to the dataset namespace and this table's class name. It then adds
            ''' the whole dataset schema to xs unless a schema already registered under the same
            ''' target namespace compares equal byte by byte.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance supplies only the namespace and the full schema; no
                ' data is read from it.
                Dim ds As dsCALSAVORateRef = New dsCALSAVORateRef()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue means unbounded occurrences, paired with a minimum of zero.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one diffgram element is required; MaxOccurs is left at its default of
                ' one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOCurrencyRateCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when the target namespace is already registered;
                ' otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written once into s1. Each registered schema is
                        ' written into s2 after truncating it, so s2 holds only one schema at a
                        ' time.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot match, so the byte loop runs only
                            ' when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing byte
                                ' or at the end of s1; every read moves both positions forward.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match: the schema is treated
                                ' as already registered, and the type is returned without adding
                                ' it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The finally block closes both streams even when a schema write throws or
                        ' the early return is taken.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no registered schema matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexIndexBasketDefCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexIndexBasketDefCalsavoRow)
            
            ''' <summary>
            ''' Column references are filled by InitClass for a new table, or by InitVars for cloned
            ''' and deserialized tables. The typed column properties read these fields, so they must
            ''' be rebound whenever the table's columns are replaced.
            ''' </summary>
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnqIndexBenchmark As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnWeight As Global.System.Data.DataColumn
            
            Private columnqKLSESector As Global.System.Data.DataColumn
            
            Private columnqIntSector As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name and then builds the columns and key; BeginInit and EndInit
            ''' bracket InitClass so the whole schema is defined as a single initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexIndexBasketDefCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. CaseSensitive, Locale and
            ''' Namespace are copied only when they differ from the owning dataset's values, so
            ''' settings inherited from the dataset stay inherited. table.DataSet is read without a
            ''' check, so table must belong to a DataSet. No columns are created here, and the
            ''' column fields stay Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name: en-US against en-GB counts as different and is
                ' copied, while equal names leave the dataset's locale in effect.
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
            ''' Used during deserialization: the base restores columns and rows from info, and
            ''' InitVars then binds the fields to them by name, because InitClass does not run on
            ''' this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the column object, not a value, so callers can build
            ''' expressions, sorts or bindings against the column without relying on a name string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIndexBenchmarkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIndexBenchmark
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
            Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWeight
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIntSector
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
            ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so it can
            ''' exceed the number of rows whose values can be read.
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
            ''' Indexes Rows by position and casts the result; an index outside 0 to Count - 1
            ''' throws, and a row marked Deleted is still returned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexIndexBasketDefCalsavoRow
                Get
                    Return CType(Me.Rows(index),LorvoVexIndexBasketDefCalsavoRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexIndexBasketDefCalsavoRowChanging As LorvoVexIndexBasketDefCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexIndexBasketDefCalsavoRowChanged As LorvoVexIndexBasketDefCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexIndexBasketDefCalsavoRowDeleting As LorvoVexIndexBasketDefCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexIndexBasketDefCalsavoRowDeleted As LorvoVexIndexBasketDefCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by NewRow. Rows.Add applies the key and null checks, so a duplicate
            ''' ValueDate, qIndexBenchmark and qStockCode triple throws a ConstraintException and
            ''' the row stays detached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexIndexBasketDefCalsavoRow(ByVal row As LorvoVexIndexBasketDefCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. The value array relies on the column
            ''' order set in InitClass: ValueDate, qIndexBenchmark, qStockCode, Weight, qKLSESector,
            ''' qIntSector, KeyInDate, KeyInBy. Reordering the columns there without changing this
            ''' array would put values into the wrong columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexIndexBasketDefCalsavoRow(ByVal ValueDate As Date, ByVal qIndexBenchmark As String, ByVal qStockCode As String, ByVal Weight As Double, ByVal qKLSESector As Short, ByVal qIntSector As Short, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexIndexBasketDefCalsavoRow
                Dim rowLorvoVexIndexBasketDefCalsavoRow As LorvoVexIndexBasketDefCalsavoRow = CType(Me.NewRow,LorvoVexIndexBasketDefCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {ValueDate, qIndexBenchmark, qStockCode, Weight, qKLSESector, qIntSector, KeyInDate, KeyInBy}
                ' Assigning ItemArray converts each value to its column's type, so a value that
                ' cannot be converted throws here, before the row reaches the table.
                rowLorvoVexIndexBasketDefCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLorvoVexIndexBasketDefCalsavoRow)
                Return rowLorvoVexIndexBasketDefCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by the primary key set in InitClass. The key values must be given in
            ''' the key's column order, and Nothing is returned when no row matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByValueDateqIndexBenchmarkqStockCode(ByVal ValueDate As Date, ByVal qIndexBenchmark As String, ByVal qStockCode As String) As LorvoVexIndexBasketDefCalsavoRow
                Return CType(Me.Rows.Find(New Object() {ValueDate, qIndexBenchmark, qStockCode}),LorvoVexIndexBasketDefCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base clone copies the schema into a new instance obtained from CreateInstance.
            ''' InitVars then points the clone's fields at its own columns, so its column properties
            ''' never refer to the source table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As LorvoVexIndexBasketDefCalsavoDataTable = CType(MyBase.Clone,LorvoVexIndexBasketDefCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone create this typed class instead of a plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New LorvoVexIndexBasketDefCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name, so each name must match exactly; a missing column leaves
            ''' its field Nothing instead of throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnqIndexBenchmark = MyBase.Columns("qIndexBenchmark")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnWeight = MyBase.Columns("Weight")
                Me.columnqKLSESector = MyBase.Columns("qKLSESector")
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Builds the eight columns in the order that the add method's value array uses, then
            ''' the key. The unique constraint is created as the primary key (last argument true) on
            ''' ValueDate, qIndexBenchmark and qStockCode, which
            ''' FindByValueDateqIndexBenchmarkqStockCode needs. Example: the same stock under two
            ''' benchmarks on one date gives two distinct rows, while repeating all three values
            ''' fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnqIndexBenchmark = New Global.System.Data.DataColumn("qIndexBenchmark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIndexBenchmark)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight)
                Me.columnqKLSESector = New Global.System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnValueDate, Me.columnqIndexBenchmark, Me.columnqStockCode}, true))
                ' Every column rejects DBNull, so adding a row without a value for any column,
                ' Weight for example, fails with a NoNullAllowedException.
                Me.columnValueDate.AllowDBNull = false
                Me.columnqIndexBenchmark.AllowDBNull = false
                ' MaxLength limits characters: qIndexBenchmark and KeyInBy take up to 20 and
                ' qStockCode up to 50. qKLSESector and qIntSector hold Short numbers, not strings,
                ' so they have no length limit.
                Me.columnqIndexBenchmark.MaxLength = 20
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnWeight.AllowDBNull = false
                Me.columnqKLSESector.AllowDBNull = false
                Me.columnqIntSector.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
        End Class
        
    End Class
    
End Namespace
