' Holds two strongly typed tables of the dsCALSAVORateRef dataset: one with a row number,
' valuation date, float index code, a t text and bid and offer rates, and one with valuation
' dates, a benchmark, a flag and an index return. Each public constructor names its table and runs
' InitClass inside BeginInit and EndInit. For the first table, InitClass builds the columns and
' caches them in fields, and the deserialization constructor and Clone rebind those fields by name
' through InitVars. NewRowFromBuilder makes every row typed, which the Item cast and the typed row
' events depend on. GetTypedTableSchema supplies the XML schema and adds the dataset schema to the
' set only when no matching copy is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVORateRef
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOFloatIndexRateCALSAVOSelectRow)
            
            ''' <summary>
            ''' Cached column references read by the accessors below; InitClass sets them when it
            ''' builds the columns, and InitVars resets them by name after deserialization or Clone,
            ''' so they point at this instance's own columns.
            ''' </summary>
            Private columnRow As Global.System.Data.DataColumn
            
            Private columnValDate As Global.System.Data.DataColumn
            
            Private columnFloatIndex As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The column named t is used under that name as it stands; unlike the other five it
            ''' stays writable and is only capped at 100 characters.
            ''' </summary>
            Private columnt As Global.System.Data.DataColumn
            
            Private columnBid As Global.System.Data.DataColumn
            
            Private columnOffer As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is the key under which the table sits in the dataset's Tables
                ' collection and the element name its rows use in XML.
                Me.TableName = "paaDORDAVIOFloatIndexRateCALSAVOSelect"
                ' BeginInit and EndInit bracket InitClass, so the table is in initialization mode
                ' while columns are added and the column set is complete before any caller can add
                ' rows.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing untyped table, but not its columns or
            ''' rows; the source must belong to a DataSet, because each check reads table.DataSet
            ''' and would throw a NullReferenceException on Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source differs
                ' from its dataset, so when they match this table keeps following the values of
                ' the dataset it joins; Prefix and MinimumCapacity are copied without a check.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locale is compared by its ToString form, the culture name, so two separate
                ' CultureInfo objects for the same culture count as equal and nothing is copied.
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
            ''' The base constructor restores the columns and rows from the serialized data, so
            ''' InitClass is not run here; InitVars only binds the cached fields to the restored
            ''' columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The six column accessors return the cached fields without a name lookup; after Clone
            ''' or deserialization they return whatever InitVars found under each name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RowColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFloatIndex
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property tColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BidColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBid
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OfferColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOffer
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count still includes rows marked Deleted until AcceptChanges removes them, but
            ''' not rows taken out with RemovepaaDORDAVIOFloatIndexRateCALSAVOSelectRow;
            ''' Browsable(false) hides the property from designers.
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
            ''' The index is zero-based: for a table with three rows, 0 to 2 are valid and 3 makes
            ''' the Rows indexer throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOFloatIndexRateCALSAVOSelectRow
                Get
                    Return CType(Me.Rows(index),paaDORDAVIOFloatIndexRateCALSAVOSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted events; the overrides below raise them after the base notification and
            ''' only when a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOFloatIndexRateCALSAVOSelectRowChanging As paaDORDAVIOFloatIndexRateCALSAVOSelectRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOFloatIndexRateCALSAVOSelectRowChanged As paaDORDAVIOFloatIndexRateCALSAVOSelectRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOFloatIndexRateCALSAVOSelectRowDeleting As paaDORDAVIOFloatIndexRateCALSAVOSelectRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOFloatIndexRateCALSAVOSelectRowDeleted As paaDORDAVIOFloatIndexRateCALSAVOSelectRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewpaaDORDAVIOFloatIndexRateCALSAVOSelectRow. A row that already
            ''' belongs to a table makes Rows.Add throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOFloatIndexRateCALSAVOSelectRow(ByVal row As paaDORDAVIOFloatIndexRateCALSAVOSelectRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a fresh detached row, fills it from the arguments and adds it, returning the
            ''' added row so the caller can keep a reference to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOFloatIndexRateCALSAVOSelectRow(ByVal Row As Long, ByVal ValDate As Date, ByVal FloatIndex As String, ByVal t As String, ByVal Bid As Double, ByVal Offer As Double) As paaDORDAVIOFloatIndexRateCALSAVOSelectRow
                Dim rowpaaDORDAVIOFloatIndexRateCALSAVOSelectRow As paaDORDAVIOFloatIndexRateCALSAVOSelectRow = CType(Me.NewRow,paaDORDAVIOFloatIndexRateCALSAVOSelectRow)
                ' Row, ValDate, FloatIndex, t, Bid, Offer is the order InitClass adds the columns
                ' in; swapping Bid and Offer here would store both in the wrong columns without
                ' any error, because both are Double.
                Dim columnValuesArray() As Object = New Object() {Row, ValDate, FloatIndex, t, Bid, Offer}
                ' Values go in while the row is still detached, because once it is attached the
                ' read-only columns reject edits; a FloatIndex longer than three characters throws
                ' here, and the row is then never added.
                rowpaaDORDAVIOFloatIndexRateCALSAVOSelectRow.ItemArray = columnValuesArray
                ' Rows.Add raises RowChanging and RowChanged with the Add action, which reach the
                ' typed events through the overrides below.
                Me.Rows.Add(rowpaaDORDAVIOFloatIndexRateCALSAVOSelectRow)
                Return rowpaaDORDAVIOFloatIndexRateCALSAVOSelectRow
            End Function
            
            ''' <summary>
            ''' Copies structure, not rows; the base Clone builds the copy through CreateInstance,
            ''' so the cast to this class holds, and InitVars then rebinds the cached fields by name
            ''' to the columns the clone actually holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable = CType(MyBase.Clone,paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Copies made by the base table come through here, so they are of this typed class and
            ''' start with the column set the public constructor builds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name; a name absent from Columns leaves its field Nothing,
            ''' since the string indexer of the column collection returns Nothing for an unknown
            ''' name, so renaming a column means changing InitClass and this lookup together.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnRow = MyBase.Columns("Row")
                Me.columnValDate = MyBase.Columns("ValDate")
                Me.columnFloatIndex = MyBase.Columns("FloatIndex")
                Me.columnt = MyBase.Columns("t")
                Me.columnBid = MyBase.Columns("Bid")
                Me.columnOffer = MyBase.Columns("Offer")
            End Sub
            
            ''' <summary>
            ''' Runs only from the public constructor; every column uses MappingType.Element, so in
            ''' XML each value is written as a child element of the row rather than as an attribute.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that the value array in
                ' AddpaaDORDAVIOFloatIndexRateCALSAVOSelectRow relies on.
                Me.columnRow = New Global.System.Data.DataColumn("Row", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRow)
                Me.columnValDate = New Global.System.Data.DataColumn("ValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValDate)
                Me.columnFloatIndex = New Global.System.Data.DataColumn("FloatIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFloatIndex)
                Me.columnt = New Global.System.Data.DataColumn("t", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnt)
                Me.columnBid = New Global.System.Data.DataColumn("Bid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBid)
                Me.columnOffer = New Global.System.Data.DataColumn("Offer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOffer)
                ' ReadOnly lets Row, ValDate, FloatIndex, Bid and Offer be set on a detached row
                ' but makes later edits to an attached row throw ReadOnlyException; only t stays
                ' editable.
                Me.columnRow.ReadOnly = true
                Me.columnValDate.ReadOnly = true
                Me.columnFloatIndex.ReadOnly = true
                ' MaxLength is checked when a value is assigned: a three-character FloatIndex is
                ' accepted, a four-character one throws ArgumentException; t allows up to 100
                ' characters.
                Me.columnFloatIndex.MaxLength = 3
                Me.columnt.MaxLength = 100
                Me.columnBid.ReadOnly = true
                Me.columnOffer.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with default values; it is not in Rows until it is
            ''' added, and its read-only columns must be filled before that.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOFloatIndexRateCALSAVOSelectRow() As paaDORDAVIOFloatIndexRateCALSAVOSelectRow
                Return CType(Me.NewRow,paaDORDAVIOFloatIndexRateCALSAVOSelectRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow comes through here, so every row of this table is a
                ' paaDORDAVIOFloatIndexRateCALSAVOSelectRow and the cast in Item holds.
                Return New paaDORDAVIOFloatIndexRateCALSAVOSelectRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, the same class NewRowFromBuilder
            ''' creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(paaDORDAVIOFloatIndexRateCALSAVOSelectRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The base handler runs first, so handlers on the untyped RowChanged event see the
                ' change before typed handlers; the check on the hidden event field skips building
                ' the typed argument when nobody is listening.
                If (Not (Me.paaDORDAVIOFloatIndexRateCALSAVOSelectRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOFloatIndexRateCALSAVOSelectRowChanged(Me, New paaDORDAVIOFloatIndexRateCALSAVOSelectRowChangeEvent(CType(e.Row,paaDORDAVIOFloatIndexRateCALSAVOSelectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before the change is applied, so a handler that throws here
                ' stops the change, for example keeping a row out of the table during Rows.Add.
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOFloatIndexRateCALSAVOSelectRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOFloatIndexRateCALSAVOSelectRowChanging(Me, New paaDORDAVIOFloatIndexRateCALSAVOSelectRowChangeEvent(CType(e.Row,paaDORDAVIOFloatIndexRateCALSAVOSelectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By now the row is deleted, so reading its current values throws; for a row that
                ' had been accepted, handlers can still read the Original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOFloatIndexRateCALSAVOSelectRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOFloatIndexRateCALSAVOSelectRowDeleted(Me, New paaDORDAVIOFloatIndexRateCALSAVOSelectRowChangeEvent(CType(e.Row,paaDORDAVIOFloatIndexRateCALSAVOSelectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the deletion takes effect, while the row's current values are
                ' still readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIOFloatIndexRateCALSAVOSelectRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOFloatIndexRateCALSAVOSelectRowDeleting(Me, New paaDORDAVIOFloatIndexRateCALSAVOSelectRowChangeEvent(CType(e.Row,paaDORDAVIOFloatIndexRateCALSAVOSelectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOFloatIndexRateCALSAVOSelectRow(ByVal row As paaDORDAVIOFloatIndexRateCALSAVOSelectRow)
                ' Takes the row out of the collection at once instead of marking it Deleted, so no
                ' pending deletion is left for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XML serialization calls this through XmlSchemaProviderAttribute; it returns a
            ''' complex type whose content is an inline schema followed by a diffgram, and registers
            ''' the dataset schema in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' The new dataset is used only to read its Namespace and its schema; nothing else
                ' from it is kept.
                Dim ds As dsCALSAVORateRef = New dsCALSAVORateRef()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' This wildcard accepts zero or more elements from the XML Schema namespace, where
                ' an inline schema goes; Decimal.MaxValue stands for unbounded and Lax validates
                ' them only where a schema for them is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires one element from the DataSet diffgram namespace,
                ' the form the row data takes; MaxOccurs is left at its default of one.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value is read from a new dataset, so it follows whatever Namespace
                ' dsCALSAVORateRef declares.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' tableTypeName is fixed to this class name, so a reader can map the element back
                ' to this table type.
                attribute2.FixedValue = "paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for this target namespace, the dataset schema is
                ' written to s1 and compared with each of them byte by byte, so the same schema is
                ' not registered twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so it holds only the current candidate; s1
                            ' is written once and only rewound for each comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so for example a 1200-byte candidate
                            ' against an 1180-byte one is skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The empty loop does its work in the condition, reading one byte
                                ' from each stream while they agree; two identical 1200-byte
                                ' writes end with s1.Position at 1200, equal to its Length, so the
                                ' method returns without adding anything.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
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
                ' Reached when xs holds no schema for the namespace or none of them matched; the
                ' returned type is the same one in either case.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexIndexTrnCalcIndexReturnDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexIndexTrnCalcIndexReturnRow)
            
            ''' <summary>
            ''' Cached column references handed out by the accessors below.
            ''' </summary>
            Private columnValDate As Global.System.Data.DataColumn
            
            Private columnLastValDate As Global.System.Data.DataColumn
            
            Private columnqIndexBenchmark As Global.System.Data.DataColumn
            
            Private columnIndexFlag As Global.System.Data.DataColumn
            
            Private columnIndexReturn As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Follows the same pattern as the first table: sets the table name, then runs
            ''' InitClass between BeginInit and EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is the key used in the dataset's Tables collection and the element
                ' name of this table's rows in XML.
                Me.TableName = "pLorvoVexIndexTrnCalcIndexReturn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings but no columns or rows from an existing table, which
            ''' must belong to a DataSet because each check reads table.DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' As in the first table, these three settings are copied only where the source
                ' differs from its dataset, while Prefix and MinimumCapacity are always copied.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by name, so two objects for the same culture count as
                ' equal and Locale is left alone.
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
            ''' The base constructor restores columns and rows from the serialized data, and
            ''' InitVars is then called before the instance is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors return the cached fields without looking columns up by name
            ''' each time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastValDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastValDate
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
            Public ReadOnly Property IndexFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIndexFlag
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events play the same role as those of the first table, carrying the
            ''' typed row and the change action to subscribers.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexIndexTrnCalcIndexReturnRowChanging As pLorvoVexIndexTrnCalcIndexReturnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexIndexTrnCalcIndexReturnRowChanged As pLorvoVexIndexTrnCalcIndexReturnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexIndexTrnCalcIndexReturnRowDeleting As pLorvoVexIndexTrnCalcIndexReturnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexIndexTrnCalcIndexReturnRowDeleted As pLorvoVexIndexTrnCalcIndexReturnRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
