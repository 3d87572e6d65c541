' Holds part of the typed DsProGenBo DataSet: the row-event plumbing, row removal and XML schema
' hook of one strongly typed table, then the column fields, constructors, column accessors,
' indexer and event declarations of a second table. Each typed table wraps an ordinary DataTable.
' Its private DataColumn fields back read-only column properties, and its indexer and events cast
' plain DataRow objects to the table's own row type. Base DataTable notifications pass through the
' On... overrides, which call the base first and then re-raise them as typed events only when a
' handler is attached. For XML serialization, the schema method adds the DataSet's schema to the
' caller's XmlSchemaSet unless a byte-identical copy is already there. Option Strict Off permits
' implicit narrowing and late binding in this file, but the row casts here are explicit CType
' calls.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
        
        ''' <summary>
        ''' Hooks the base RowChanging notification. MyBase.OnRowChanging runs first, so ordinary
        ''' DataTable.RowChanging handlers fire before the typed one. The typed event carries the
        ''' same e.Action, so a handler can tell an add from a change, for example DataRowAction.Add
        ''' versus DataRowAction.Change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' VB backs each event with a hidden field named after the event plus "Event". That
            ' field is Nothing while no handler is attached, so this test skips building the typed
            ' event-args object when nobody listens. RaiseEvent alone would already do nothing
            ' without handlers; the test only saves the allocation and the cast.
            If (Not (Me.pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangingEvent) Is Nothing) Then
                ' The cast assumes every row in this table is a
                ' pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow. Any other row type would throw
                ' InvalidCastException.
                RaiseEvent pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChanging(Me, New pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after the row has been deleted. A handler should not count on reading the row's
        ''' current values here. Once deleted, a previously committed row exposes only its
        ''' DataRowVersion.Original values, and reading the current version throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeletedEvent) Is Nothing) Then
                ' For this notification, e.Action is DataRowAction.Delete. It is passed through
                ' unchanged, so typed and untyped subscribers see the same action.
                RaiseEvent pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeleted(Me, New pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the delete is applied. Unlike in the Deleted notification, handlers of the
        ''' typed RowDeleting event can still read the row's current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first here too, keeping untyped DataTable.RowDeleting
            ' subscribers ahead of typed ones, in the same order as the other notifications.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeletingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeleting(Me, New pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of Rows outright instead of only marking it Deleted, as row.Delete
        ''' would. DataRowCollection.Remove acts like Delete followed by AcceptChanges, so no
        ''' pending deletion is left for a data adapter to send to a database. Callers who need the
        ''' deletion persisted call Delete on the row instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow(ByVal row As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table during XML serialization.
        ''' XmlSchemaProviderAttribute names a shared method with this signature; the second table
        ''' in this file points at its own GetTypedTableSchema the same way. The returned type
        ''' describes lax XSD content followed by one diffgram element. As a side effect, the whole
        ''' DsProGenBo schema is registered in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DsProGenBo is built only to read its Namespace and its serializable
            ' schema, so each call pays for constructing a full DataSet.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of elements from the
            ' XML Schema namespace, including none, which leaves room for an inline schema ahead
            ' of the data.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates an element when a declaration for it is known and otherwise
            ' accepts it without error.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element must follow, because MinOccurs is 1 and MaxOccurs keeps
            ' its XSD default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values pin the serialized namespace to the DataSet's own and the
            ' table type name to this class, so the XML states which typed table it carries.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas are added to xs only when they are new. If xs already holds schemas for this
            ' target namespace, each one is compared byte for byte against the DataSet's schema,
            ' and the method returns early on a match.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet's schema is serialized once into s1. Each candidate from xs is
                    ' then written into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write means a longer earlier candidate cannot
                        ' leave stale trailing bytes that would distort the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first is a cheap filter. For example, a 1180-byte
                        ' candidate against a 1200-byte s1 is rejected without reading a single
                        ' byte.
                        If (s1.Length = s2.Length) Then
                            ' Writing leaves both streams positioned at their end, so both must be
                            ' rewound before the byte loop reads them.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads the two streams in step, one byte from each per pass, while
                            ' the bytes agree and s1 has data left. If s1 and s2 are both 1200
                            ' bytes and equal throughout, the loop ends with s1.Position at 1200.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as finding an identical schema
                            ' already in xs. The type is returned and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally closes both streams on every exit path, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this target namespace or none of them matched.
            ' Later calls for tables of the same DataSet against the same xs normally find the
            ' copy added here and return early.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
        
        ''' <summary>
        ''' Each private DataColumn field holds one column of this table and is read through the
        ''' matching read-only ...Column property. A field stays Nothing until it is assigned, and
        ''' its property returns Nothing in that state.
        ''' </summary>
        Private columnqMasterFlag As DataColumn
        
        Private columnHistoryDate As DataColumn
        
        Private columnParcelID As DataColumn
        
        Private columnqMasterID As DataColumn
        
        Private columnPurchaseDate As DataColumn
        
        Private columnMarketValueDate As DataColumn
        
        Private columnMaturityDate As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnFundName As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        Private columnCostSC As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnStatus As DataColumn
        
        Private columnBookValue As DataColumn
        
        Private columnBookValue1Int As DataColumn
        
        Private columnMarketValueSC As DataColumn
        
        Private columnMarketValueFC As DataColumn
        
        Private columnLastMarketValue As DataColumn
        
        Private columnAccruedInterest As DataColumn
        
        Private columnLCD As DataColumn
        
        Private columnNCD As DataColumn
        
        Private columnUTFlag As DataColumn
        
        Private columnPurchaseYTM As DataColumn
        
        Private columnPriceCurr As DataColumn
        
        Private columnTTLUnit As DataColumn
        
        Private columnNewMarketValueSC As DataColumn
        
        Private columnTotalFreezeUnit As DataColumn
        
        Private columnqInvType As DataColumn
        
        ''' <summary>
        ''' Builds an empty table under its fixed name. InitClass runs between BeginInit and
        ''' EndInit; DataTable's BeginInit/EndInit defer parts of initialization, such as constraint
        ''' setup, until EndInit, so whatever InitClass sets up is finalized together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps an existing untyped table by copying its name and settings. table.DataSet is read
        ''' without a check, so the table passed in must belong to a DataSet, otherwise a
        ''' NullReferenceException follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the DataSet's. Leaving it unset
            ' lets the new table keep following its DataSet's setting instead of freezing a value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, a table in "fr-FR" inside
            ' a DataSet in "en-US" has its Locale copied, while matching names leave the locale
            ' inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when the table overrides its
            ' DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' MinimumCapacity only presizes row storage. It does not cap how many rows the table
            ' can hold.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized. InitVars is called only after MyBase.New(info,
        ''' context) has rebuilt the table from info, so it runs against the restored table rather
        ''' than an empty one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The ...Column properties hand out the table's own DataColumn instances, not copies. They
        ''' can index rows, as in row(table.qMasterFlagColumn), without string names, but any change
        ''' made through one alters the live table's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As DataColumn
            Get
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As DataColumn
            Get
                Return Me.columnMarketValueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValueColumn() As DataColumn
            Get
                Return Me.columnBookValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValue1IntColumn() As DataColumn
            Get
                Return Me.columnBookValue1Int
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As DataColumn
            Get
                Return Me.columnMarketValueSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As DataColumn
            Get
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMarketValueColumn() As DataColumn
            Get
                Return Me.columnLastMarketValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As DataColumn
            Get
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As DataColumn
            Get
                Return Me.columnLCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As DataColumn
            Get
                Return Me.columnNCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UTFlagColumn() As DataColumn
            Get
                Return Me.columnUTFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As DataColumn
            Get
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCurrColumn() As DataColumn
            Get
                Return Me.columnPriceCurr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TTLUnitColumn() As DataColumn
            Get
                Return Me.columnTTLUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewMarketValueSCColumn() As DataColumn
            Get
                Return Me.columnNewMarketValueSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalFreezeUnitColumn() As DataColumn
            Get
                Return Me.columnTotalFreezeUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As DataColumn
            Get
                Return Me.columnqInvType
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, which includes rows whose RowState is Deleted, because those rows
        ''' stay in Rows until AcceptChanges. Browsable(False) hides the property from design-time
        ''' property grids.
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
        ''' Indexes Rows by position and casts the result to the typed row. With 3 rows, Item(2) is
        ''' the last row and Item(3) throws IndexOutOfRangeException from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
            Get
                Return CType(Me.Rows(index),pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Declared with this table's own ...RowChangeEventHandler delegate. VB creates a hidden
        ''' ...RowChangingEvent field for it, the same kind of field the OnRowChanging override
        ''' above tests before raising its event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChanging As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChanged As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEventHandler
        
        ''' <summary>
        ''' Subscribers attach with AddHandler, or through a WithEvents field and a Handles clause.
        ''' Handlers added to one of these three events are independent of those on the other two.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleting As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
