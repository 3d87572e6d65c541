' Defines two strongly typed tables nested in the DsProBndBo DataSet: the later members of a
' price-history table keyed on three columns, and the opening members of a 44-column table named
' sp_RAMEclGenerate. Each table builds its columns in InitClass and keeps a private DataColumn
' field per column. Clone and the deserializing constructor instead call InitVars, which binds
' those fields by name to columns that already exist. Rows come from NewRowFromBuilder as the
' typed row class, which the casts in the finder, the indexer and the event overrides depend on.
' Column names must stay identical between InitClass and InitVars, or the fields bind to Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_WelneRio
Partial Public Class DsProBndBo
    Inherits DataSet
    
    Partial Public Class LorvoVexDiminutionPriceHstDataTable
        Inherits TypedTableBase(Of LorvoVexDiminutionPriceHstRow)
        
        ''' <summary>
        ''' Looks a row up by primary key. The array order HistoryDate, qStockCode, qMasterID must
        ''' match the key columns set by the constraint in InitClass. Rows.Find returns Nothing when
        ''' no row has all three values, so callers must test the result before use.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function FindByHistoryDateqStockCodeqMasterID(ByVal HistoryDate As Date, ByVal qStockCode As String, ByVal qMasterID As String) As LorvoVexDiminutionPriceHstRow
            Return CType(Me.Rows.Find(New Object() {HistoryDate, qStockCode, qMasterID}),LorvoVexDiminutionPriceHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a fresh instance from CreateInstance, but the
            ' typed column fields are per instance. InitVars points the clone's fields at the
            ' clone's own columns by name, so its typed accessors read the clone and not this
            ' table.
            Dim cln As LorvoVexDiminutionPriceHstDataTable = CType(MyBase.Clone,LorvoVexDiminutionPriceHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base DataTable calls this whenever it needs a new empty table of the same type,
            ' as in Clone. Returning the typed class keeps the cast in Clone valid.
            Return New LorvoVexDiminutionPriceHstDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by exact column name. The DataColumnCollection string indexer returns
            ' Nothing for an unknown name, so a name that drifts from the one in InitClass leaves
            ' that field Nothing with no error until it is used.
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnDimUnitPrice = MyBase.Columns("DimUnitPrice")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Column ordinals follow the order of the Add calls: HistoryDate is 0, qStockCode 1,
            ' qMasterID 2, DimUnitPrice 3, KeyInDate 4 and KeyInBy 5. Reordering these lines
            ' changes the positions that index-based access sees.
            Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnDimUnitPrice = New DataColumn("DimUnitPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDimUnitPrice)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Passing True makes this constraint the table's primary key, which is what lets
            ' Rows.Find in the finder work. Adding a second row with the same date, stock code and
            ' master ID raises a ConstraintException while constraints are enforced. Rows that
            ' differ only in qMasterID, such as M1 and M2 for the same date and stock, are both
            ' accepted.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnHistoryDate, Me.columnqStockCode, Me.columnqMasterID}, true))
            ' No column accepts DBNull, so every one of the six values must be set before a new
            ' row is added. On the three string columns, MaxLength 50 makes assigning a
            ' 51-character value fail with an ArgumentException, while 50 characters pass.
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 50
            Me.columnDimUnitPrice.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexDiminutionPriceHstRow() As LorvoVexDiminutionPriceHstRow
            ' The base NewRow builds a detached row with this table's schema through
            ' NewRowFromBuilder. The row is not in Rows, and no constraint is checked, until it is
            ' added.
            Return CType(Me.NewRow,LorvoVexDiminutionPriceHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow goes through this builder, which is why the cast in
            ' NewLorvoVexDiminutionPriceHstRow succeeds.
            Return New LorvoVexDiminutionPriceHstRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which class its rows are, so arrays of rows it allocates have the
        ''' typed element type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(LorvoVexDiminutionPriceHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so the plain RowChanged event fires before the typed one.
            ' The null test skips building the typed event args when no handler is attached. The
            ' cast holds because every row in this table comes from NewRowFromBuilder.
            MyBase.OnRowChanged(e)
            If (Not (Me.LorvoVexDiminutionPriceHstRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexDiminutionPriceHstRowChanged(Me, New LorvoVexDiminutionPriceHstRowChangeEvent(CType(e.Row,LorvoVexDiminutionPriceHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before a proposed change is applied, with the same base-first order and
            ' no-handler shortcut as the changed event.
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexDiminutionPriceHstRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexDiminutionPriceHstRowChanging(Me, New LorvoVexDiminutionPriceHstRowChangeEvent(CType(e.Row,LorvoVexDiminutionPriceHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time this fires the row is in the Deleted state. Handlers that read its
            ' values must ask for DataRowVersion.Original, because reading current values of a
            ' deleted row throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexDiminutionPriceHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexDiminutionPriceHstRowDeleted(Me, New LorvoVexDiminutionPriceHstRowChangeEvent(CType(e.Row,LorvoVexDiminutionPriceHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires before the delete takes effect, so handlers can still read the row's current
            ' values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexDiminutionPriceHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexDiminutionPriceHstRowDeleting(Me, New LorvoVexDiminutionPriceHstRowChangeEvent(CType(e.Row,LorvoVexDiminutionPriceHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexDiminutionPriceHstRow(ByVal row As LorvoVexDiminutionPriceHstRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted. No pending delete is left for a later data adapter update. A row that does
            ' not belong to this table causes an exception.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type for this table and makes sure the DataSet's own schema is
            ' in the set once. The content is any number of elements from the XML Schema
            ' namespace, for an inline schema, followed by at least one element from the DiffGram
            ' namespace. Two fixed attributes carry the DataSet namespace and this table's type
            ' name.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProBndBo = New DsProBndBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero up to Decimal.MaxValue occurrences means the inline-schema part is optional and
            ' unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matching elements only when a schema for them is available
            ' and accepts them otherwise.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one DiffGram-namespace
            ' element after the optional schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value ties this type to the namespace of DsProBndBo, so data claiming
            ' another namespace does not match this attribute.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexDiminutionPriceHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already holds schemas under the same target namespace is there a
            ' chance of a duplicate, and this check looks for one. Candidates are compared by
            ' their serialized bytes rather than by object identity.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each candidate is rewritten into
                    ' s2, which SetLength(0) empties first so bytes from the previous candidate
                    ' cannot linger.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths cannot be identical, so the byte loop runs only for
                        ' same-length candidates. Both positions are rewound because writing left
                        ' them at the end.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams while bytes match and stops at the end of s1
                            ' or at the first difference. For two 3-byte streams that are equal,
                            ' s1.Position reaches 3, equal to Length, and the schema counts as
                            ' present. A mismatch at the second byte leaves Position at 2 and
                            ' moves on to the next candidate. Equal lengths mean s2 never runs out
                            ' first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already registered, so the type is
                                ' returned without adding a second copy to the set.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every path, including the early return inside the loop, so both
                    ' memory streams are closed whether or not a match was found.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema shares the namespace, or when none of those that do is
            ' byte-identical. In the second case the DataSet schema is added alongside the
            ' differing ones.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_RAMEclGenerateDataTable
        Inherits TypedTableBase(Of sp_RAMEclGenerateRow)
        
        ''' <summary>
        ''' Each Private column field caches one DataColumn of this table. The constructors fill
        ''' them through InitClass, or rebind them through InitVars, and the matching Column
        ''' properties hand them out.
        ''' </summary>
        Private columnfacilitycode As DataColumn
        
        Private columnisin As DataColumn
        
        Private columnstockcode As DataColumn
        
        Private columnorigindate As DataColumn
        
        Private columnoriginexposure As DataColumn
        
        Private columneffectiveinterestrate As DataColumn
        
        Private columncurrentexposure As DataColumn
        
        Private columncollateraltypeid As DataColumn
        
        Private columncollateralvalue As DataColumn
        
        Private columnlgdoveride As DataColumn
        
        Private columncreditstage As DataColumn
        
        Private columnmanualrating As DataColumn
        
        Private columnmanualratingagency As DataColumn
        
        Private columnmaturitydate As DataColumn
        
        ''' <summary>
        ''' The thirty fields expyr1 to expyr30 follow one pattern, one field per numbered column,
        ''' and each has its own accessor below.
        ''' </summary>
        Private columnexpyr1 As DataColumn
        
        Private columnexpyr2 As DataColumn
        
        Private columnexpyr3 As DataColumn
        
        Private columnexpyr4 As DataColumn
        
        Private columnexpyr5 As DataColumn
        
        Private columnexpyr6 As DataColumn
        
        Private columnexpyr7 As DataColumn
        
        Private columnexpyr8 As DataColumn
        
        Private columnexpyr9 As DataColumn
        
        Private columnexpyr10 As DataColumn
        
        Private columnexpyr11 As DataColumn
        
        Private columnexpyr12 As DataColumn
        
        Private columnexpyr13 As DataColumn
        
        Private columnexpyr14 As DataColumn
        
        Private columnexpyr15 As DataColumn
        
        Private columnexpyr16 As DataColumn
        
        Private columnexpyr17 As DataColumn
        
        Private columnexpyr18 As DataColumn
        
        Private columnexpyr19 As DataColumn
        
        Private columnexpyr20 As DataColumn
        
        Private columnexpyr21 As DataColumn
        
        Private columnexpyr22 As DataColumn
        
        Private columnexpyr23 As DataColumn
        
        Private columnexpyr24 As DataColumn
        
        Private columnexpyr25 As DataColumn
        
        Private columnexpyr26 As DataColumn
        
        Private columnexpyr27 As DataColumn
        
        Private columnexpyr28 As DataColumn
        
        Private columnexpyr29 As DataColumn
        
        Private columnexpyr30 As DataColumn
        
        ''' <summary>
        ''' Setting TableName before building the schema fixes the name under which the table is
        ''' known in a DataSet and written to XML. BeginInit and EndInit bracket InitClass so the
        ''' table's initialization is completed in one step at EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_RAMEclGenerate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings from an existing table, not its columns or rows.
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' source's DataSet, so a value the source merely inherited stays inherited. Every
            ' comparison reads table.DataSet, so the source table is expected to belong to a
            ' DataSet.
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names, so two culture objects with the
            ' same name count as equal and Locale is left inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base restores the table's columns and rows from the serialized data. InitVars
            ' then binds the typed fields by name to those restored columns instead of creating
            ' new ones.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns its cached field unchanged, so its value is whatever
        ''' InitClass or InitVars last assigned. These properties let callers refer to a column
        ''' without repeating its name as a string.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property facilitycodeColumn() As DataColumn
            Get
                Return Me.columnfacilitycode
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property isinColumn() As DataColumn
            Get
                Return Me.columnisin
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property stockcodeColumn() As DataColumn
            Get
                Return Me.columnstockcode
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property origindateColumn() As DataColumn
            Get
                Return Me.columnorigindate
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property originexposureColumn() As DataColumn
            Get
                Return Me.columnoriginexposure
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property effectiveinterestrateColumn() As DataColumn
            Get
                Return Me.columneffectiveinterestrate
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property currentexposureColumn() As DataColumn
            Get
                Return Me.columncurrentexposure
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property collateraltypeidColumn() As DataColumn
            Get
                Return Me.columncollateraltypeid
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property collateralvalueColumn() As DataColumn
            Get
                Return Me.columncollateralvalue
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lgdoverideColumn() As DataColumn
            Get
                Return Me.columnlgdoveride
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property creditstageColumn() As DataColumn
            Get
                Return Me.columncreditstage
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property manualratingColumn() As DataColumn
            Get
                Return Me.columnmanualrating
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property manualratingagencyColumn() As DataColumn
            Get
                Return Me.columnmanualratingagency
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property maturitydateColumn() As DataColumn
            Get
                Return Me.columnmaturitydate
            End Get
        End Property
        
        ''' <summary>
        ''' expyr1Column through expyr30Column repeat the same pattern, one accessor for each
        ''' numbered column field.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr1Column() As DataColumn
            Get
                Return Me.columnexpyr1
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr2Column() As DataColumn
            Get
                Return Me.columnexpyr2
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr3Column() As DataColumn
            Get
                Return Me.columnexpyr3
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr4Column() As DataColumn
            Get
                Return Me.columnexpyr4
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr5Column() As DataColumn
            Get
                Return Me.columnexpyr5
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr6Column() As DataColumn
            Get
                Return Me.columnexpyr6
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr7Column() As DataColumn
            Get
                Return Me.columnexpyr7
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr8Column() As DataColumn
            Get
                Return Me.columnexpyr8
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr9Column() As DataColumn
            Get
                Return Me.columnexpyr9
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr10Column() As DataColumn
            Get
                Return Me.columnexpyr10
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr11Column() As DataColumn
            Get
                Return Me.columnexpyr11
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr12Column() As DataColumn
            Get
                Return Me.columnexpyr12
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr13Column() As DataColumn
            Get
                Return Me.columnexpyr13
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr14Column() As DataColumn
            Get
                Return Me.columnexpyr14
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr15Column() As DataColumn
            Get
                Return Me.columnexpyr15
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr16Column() As DataColumn
            Get
                Return Me.columnexpyr16
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr17Column() As DataColumn
            Get
                Return Me.columnexpyr17
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr18Column() As DataColumn
            Get
                Return Me.columnexpyr18
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr19Column() As DataColumn
            Get
                Return Me.columnexpyr19
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr20Column() As DataColumn
            Get
                Return Me.columnexpyr20
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr21Column() As DataColumn
            Get
                Return Me.columnexpyr21
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr22Column() As DataColumn
            Get
                Return Me.columnexpyr22
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr23Column() As DataColumn
            Get
                Return Me.columnexpyr23
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr24Column() As DataColumn
            Get
                Return Me.columnexpyr24
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr25Column() As DataColumn
            Get
                Return Me.columnexpyr25
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr26Column() As DataColumn
            Get
                Return Me.columnexpyr26
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr27Column() As DataColumn
            Get
                Return Me.columnexpyr27
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr28Column() As DataColumn
            Get
                Return Me.columnexpyr28
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr29Column() As DataColumn
            Get
                Return Me.columnexpyr29
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expyr30Column() As DataColumn
            Get
                Return Me.columnexpyr30
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows in the Deleted state, because they stay in the collection until
        ''' AcceptChanges. Browsable(False) keeps this property out of designer property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RAMEclGenerateRow
            Get
                ' The index is zero-based and passed straight to Rows, so an index outside 0 to
                ' Count minus 1 throws. The cast returns the row as the typed class.
                Return CType(Me.Rows(index),sp_RAMEclGenerateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events. Handlers use the
        ''' sp_RAMEclGenerateRowChangeEventHandler signature rather than the untyped
        ''' DataRowChangeEventHandler.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_RAMEclGenerateRowChanging As sp_RAMEclGenerateRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_RAMEclGenerateRowChanged As sp_RAMEclGenerateRowChangeEventHandler
        
        ''' <summary>
        ''' The Deleting and Deleted pair mirrors the base events of the same names, one before the
        ''' row is marked deleted and one after.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_RAMEclGenerateRowDeleting As sp_RAMEclGenerateRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_RAMEclGenerateRowDeleted As sp_RAMEclGenerateRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
