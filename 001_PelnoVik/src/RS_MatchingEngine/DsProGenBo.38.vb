' Extends the DsProGenBo DataSet with two nested, strongly typed tables whose typed rows are cast
' views over the ordinary DataTable Rows collection. The first table's code here forwards row
' deletion to a typed event, removes rows by reference, and builds an XML schema type for
' serialization. That schema method adds the DataSet's schema to the caller's schema set only when
' the comparison against schemas already there under the same namespace finds no match. The second
' table keeps one DataColumn reference per result column and exposes each through a read-only
' property, with a row count, a typed indexer, four typed row events and a typed Add. Its public
' constructor names the table and then runs InitClass between BeginInit and EndInit, while its
' copy constructor carries over only table-level settings.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            
            ''' <summary>
            ''' Runs whenever a row of this table is about to be deleted, and adds a strongly typed
            ''' notification on top of the standard one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so the standard RowDeleting event is raised before
                ' the typed event below, and handlers on both see the same row.
                MyBase.OnRowDeleting(e)
                ' e.Row is cast to the typed row class, so a row of any other class would throw
                ' InvalidCastException here; e.Action is passed through unchanged.
                RaiseEvent pvLorvoVexPositionMstHstGetEqtHoldingSelectRowDeleting(Me, New pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetEqtHoldingSelectRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the given row from the collection outright rather than marking it Deleted,
            ''' so no pending delete is left behind for a later database update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstGetEqtHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that XML serialization uses for this table and, as a side
            ''' effect, ensures xs holds the DataSet's schema; the same type object is returned on
            ''' every path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its Namespace and its
                ' serializable schema; nothing else is done with it.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits elements from the XML Schema namespace, where an
                ' inline schema would appear; Lax means they are validated only when a matching
                ' declaration is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A MinOccurs of zero makes the inline schema optional, and Decimal.MaxValue on
                ' the next line is how XmlSchemaParticle expresses an unbounded maximum.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace;
                ' its MaxOccurs is left at the default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace attribute ties the type to the DataSet's own namespace, read
                ' from the fresh instance.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' tableTypeName is fixed to this class's name, so the type identifies which typed
                ' table it describes.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence is attached once both wildcards are in it, keeping the order schema
                ' first, diffgram second.
                type.Particle = sequence
                ' GetSchemaSerializable yields the schema of the whole DataSet, not just this
                ' table, and its TargetNamespace is the key for the lookup in xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds nothing under that namespace the comparison is skipped entirely
                ' and the schema is added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two memory streams hold the written form of the new schema (s1) and of each
                    ' candidate already in xs (s2), so schemas are compared by their serialized
                    ' bytes rather than by object identity.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once before the loop; only s2 is refilled for each
                        ' candidate.
                        dsSchema.Write(s1)
                        ' Each schema that xs holds for the same target namespace is tried in
                        ' turn.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before every write keeps a longer earlier candidate
                            ' from leaving trailing bytes behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are checked first, so candidates of another size are skipped
                            ' without reading any bytes; for example, with s1 at 1000 bytes, a
                            ' 900-byte candidate is passed over and a 1000-byte candidate goes on
                            ' to the byte comparison.
                            If (s1.Length = s2.Length) Then
                                ' Both positions are rewound because the writes left each stream
                                ' positioned at its end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from each stream, and the loop stops at
                                ' the first unequal pair or when s1's position reaches its length;
                                ' the body is empty because the reads in the condition do the
                                ' work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1's position has reached its end the candidate is accepted
                                ' and the type is returned without adding dsSchema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop and any exception raised while writing.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or no candidate was accepted;
                ' the DataSet's schema is then added to xs.
                xs.Add(dsSchema)
                ' The returned type is the same object whether or not dsSchema was added.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
            
            ''' <summary>
            ''' Each of these fields holds the DataColumn for one result column and is handed out
            ''' unchanged by the read-only property of the matching name below; a field that was
            ''' never assigned makes its property return Nothing.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnBookValue As Global.System.Data.DataColumn
            
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnUTFlag As Global.System.Data.DataColumn
            
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            Private columnTTLUnit As Global.System.Data.DataColumn
            
            Private columnNewMarketValueSC As Global.System.Data.DataColumn
            
            Private columnTotalFreezeUnit As Global.System.Data.DataColumn
            
            Private columnqInvType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty, standalone table carrying its fixed name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is assigned before the BeginInit block, so the name is already in
                ' place when InitClass runs.
                Me.TableName = "pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock"
                ' BeginInit and EndInit bracket InitClass so the DataTable defers its
                ' initialization-time processing until setup is complete; EndInit has to follow or
                ' the table stays in its initializing state.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table; columns and rows are not
            ''' copied, and InitClass is not called here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' The parameterless base constructor leaves the table with no columns before any
                ' settings are copied.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are each copied only when the source table
                ' differs from its own DataSet; otherwise this table keeps its default.
                ' table.DataSet is dereferenced, so the source table must belong to a DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, that is by culture name: a table in en-US
                ' inside a DataSet in fr-FR has its en-US locale copied, while matching names copy
                ' nothing.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: MyBase.New restores the table from info first, and
            ''' InitVars is called only afterwards so it runs against the restored table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each of these read-only properties returns the column field of the same name,
            ''' letting callers refer to a column object directly instead of repeating its name as a
            ''' string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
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
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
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
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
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
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TTLUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTTLUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewMarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNewMarketValueSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalFreezeUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalFreezeUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' Count simply mirrors Rows.Count; Browsable(false) keeps it out of designer property
            ''' grids.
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
            ''' The default property lets callers write table(i); the index goes straight to Rows,
            ''' so an out-of-range index throws there, and the CType expects every row in the table
            ''' to be the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow
                Get
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Four typed row events follow, one each for changing, changed, deleting and deleted,
            ''' all sharing one handler type.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChanging As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChanged As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowDeleting As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowDeleted As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEventHandler
            
            ''' <summary>
            ''' Adds an already built typed row; Rows.Add throws ArgumentException if the row
            ''' already belongs to a table or was created by another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
                ' Rows.Add checks the row against the table's constraints and raises the standard
                ' RowChanging and RowChanged events as it inserts.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
