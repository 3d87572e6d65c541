' Part of a typed DataSet that turns rows into XML: one table supplies its own XML schema type,
' and another table keeps DataColumn references and exposes them by name. GetTypedTableSchema
' builds a complex type that wraps a DataSet diffgram. It also makes sure the containing DataSet's
' schema is in the caller's XmlSchemaSet, adding it only when no byte-identical copy is already
' there. The position table is built in one of three ways: from scratch (name plus InitClass
' inside BeginInit/EndInit), by copying table-level settings from an existing DataTable, or from
' serialization data followed by InitVars. Its column fields are only read in this file, through
' read-only properties, and its four row events are declared here for handlers to attach to.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexSettTranDataTable
        Inherits TypedTableBase(Of pLorvoVexSettTranRow)
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table when it is serialized, and
        ''' registers the DataSet's full schema in the passed set as a side effect. The returned
        ''' type never names the columns. It holds wildcards for an XML Schema section and a
        ''' diffgram section, plus two fixed attributes that tie it back to the DataSet namespace
        ''' and this table's type name. The same type object is returned on both exits, so the only
        ''' difference between the paths is whether xs is modified.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The complex type is filled with attributes and a particle before it is returned;
            ' callers get it fully built.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            ' Holds the two wildcard particles in order: the schema part first, then the diffgram
            ' part.
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance is created only to read its Namespace and its
            ' serializable schema; none of its tables or rows are used.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard accepts elements from the XML Schema namespace, which is where an
            ' inline schema written ahead of the data would sit.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 makes the inline schema section optional in the payload.
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how System.Xml.Schema expresses an unbounded maxOccurs, so any
            ' number of schema elements may appear.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matched elements when a declaration is available and skips
            ' them otherwise, so an unknown inline schema does not fail validation.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard accepts the diffgram element that carries the actual row data
            ' and row states.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 means exactly one diffgram element is
            ' expected, unlike the optional schema part above.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute carrying the DataSet's namespace, so a reader can tell which DataSet
            ' schema the table belongs to.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Taken from the fresh DataSet, so it matches the TargetNamespace used below when
            ' looking up and adding the schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            ' Fixed attribute naming the table type, letting a consumer map the XML back to this
            ' table class rather than to a plain DataTable.
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexSettTranDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full DataSet schema; its TargetNamespace is the key used to look for an existing
            ' copy in xs.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for this namespace is a comparison needed; with
            ' none registered, control goes straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the serialized form of the DataSet schema and s2 is reused for each
                ' candidate; both are closed in the Finally block.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' Written once before the loop because it is the same for every candidate.
                    dsSchema.Write(s1)
                    ' Several schemas can share one target namespace, so every one of them is
                    ' checked rather than only the first.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 discards the bytes of the previous candidate; without it a
                        ' shorter schema would be compared with leftover tail bytes from an
                        ' earlier one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are required before any byte is read, so schemas of
                        ' different sizes are skipped cheaply.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because the Write calls left them
                            ' positioned at their ends.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from each stream in step and stops at the
                            ' first unequal pair or when s1 runs out. Example: two 3-byte streams
                            ' that match read three pairs, leave s1.Position at 3, and end the
                            ' loop; if the first bytes differ, the loop stops with Position at 1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equal to Length is taken as a match. The schema is then
                            ' already registered, so the type is returned without calling Add, and
                            ' the Finally block still closes both streams on this early Return.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early Return above, on normal loop exit and on
                    ' any exception raised by Write, so neither memory stream outlives the call.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema exists for the namespace or none compared equal. The DataSet
            ' schema is added so the returned type's references can be resolved within xs.
            xs.Add(dsSchema)
            ' The same type object as in the early return; only the contents of xs differ between
            ' the two paths.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
        Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
        
        ''' <summary>
        ''' Column references for the position table, one field per column, read only through the
        ''' matching ...Column properties below. Keeping typed references avoids looking columns up
        ''' by name string on every access.
        ''' </summary>
        Private columnqMasterFlag As DataColumn
        
        Private columnHistoryDate As DataColumn
        
        Private columnqMasterID As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnPurchaseDate As DataColumn
        
        Private columnMarketValueDate As DataColumn
        
        Private columnMaturityDate As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnParcelID As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        Private columnCostSC As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnDevCostFC As DataColumn
        
        Private columnStatus As DataColumn
        
        Private columnBookValue As DataColumn
        
        Private columnBookValue1Int As DataColumn
        
        Private columnMarketValueSC As DataColumn
        
        Private columnMarketValueFC As DataColumn
        
        Private columnRefMarketValueFC As DataColumn
        
        Private columnLastMarketValue As DataColumn
        
        Private columnExchgRate As DataColumn
        
        Private columnUnrealisedGainsStock As DataColumn
        
        Private columnDRGainsStock As DataColumn
        
        Private columnCRGainsStock As DataColumn
        
        Private columnUnrealisedGainsExchg As DataColumn
        
        Private columnDRGainsExchg As DataColumn
        
        Private columnCRGainsExchg As DataColumn
        
        Private columnValGains As DataColumn
        
        Private columnCheckValReturn As DataColumn
        
        Private columnRatio As DataColumn
        
        Private columnPriceCurr As DataColumn
        
        Private columnPurchaseYTM As DataColumn
        
        Private columnValueYTM As DataColumn
        
        Private columnAccruedInterest As DataColumn
        
        Private columnDRAccruedInt As DataColumn
        
        Private columnCRAccruedInt As DataColumn
        
        Private columnAmortAccreation As DataColumn
        
        Private columnDRAmortAccre As DataColumn
        
        Private columnCRAmortAccre As DataColumn
        
        Private columnDiminution As DataColumn
        
        Private columnDRDiminution As DataColumn
        
        Private columnCRDiminution As DataColumn
        
        Private columnqBankAccNo As DataColumn
        
        Private columnqIntSector As DataColumn
        
        Private columnqRank As DataColumn
        
        Private columnBoard As DataColumn
        
        Private columnCloseCycle As DataColumn
        
        Private columnLCD As DataColumn
        
        Private columnNCD As DataColumn
        
        Private columnBndCalc_c As DataColumn
        
        Private columnExFaceValue As DataColumn
        
        Private columnExPreAcq As DataColumn
        
        Private columnExPreAcqSC As DataColumn
        
        Private columnPreAcqSC As DataColumn
        
        Private columnTestValue As DataColumn
        
        ''' <summary>
        ''' The fields that start with a lowercase type-like letter (va, i, f) are handled exactly
        ''' like the others; the prefixes have no effect on how they are stored or exposed here.
        ''' </summary>
        Private columnvaHedgeTagKey As DataColumn
        
        Private columniMultiEvtFlag As DataColumn
        
        Private columnfPriceMultiple As DataColumn
        
        Private columnfRefPrice As DataColumn
        
        Private columniDelta As DataColumn
        
        ''' <summary>
        ''' Standalone constructor: gives the table its fixed name and runs InitClass inside a
        ''' BeginInit/EndInit bracket.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass, so anything InitClass does already sees the final
            ' table name; schema and diffgram XML use this name as the element name.
            Me.TableName = "pLorvoVexPositionMstHstSelectMstNProdDetail"
            ' BeginInit puts the table in initialization mode, and EndInit must follow InitClass
            ' to leave that mode; removing either call leaves the bracket unbalanced.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing DataTable. Columns, rows and
        ''' constraints are not copied here. The passed table must belong to a DataSet, since each
        ''' comparison reads table.DataSet and would throw a NullReferenceException if it were
        ''' Nothing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source table differs from its DataSet. A table
            ' that simply inherited the DataSet's setting is left unset here and keeps inheriting
            ' from whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string, not by object identity, so two
            ' equal cultures created separately count as the same and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' As with the two settings above, Namespace is copied only when the source overrides
            ' its DataSet's namespace; otherwise the inherited value is kept.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no DataSet-level default to inherit, so they are
            ' copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor: the base constructor first restores the table from the
        ''' SerializationInfo, and only then does InitVars run. That order matters because InitVars
        ''' works on the restored table; calling it first would see an empty one.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each ...Column property returns its stored field directly with no lookup or check, so
        ''' the result is whatever the field holds at the time of the call. These references can be
        ''' passed to DataRow indexers, DataView sorting or DataColumn-based APIs instead of column
        ''' name strings.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As DataColumn
            Get
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                ' Returned as a DataColumn; the column's DataType is not fixed by this property,
                ' so callers must cast row values according to the column definition.
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As DataColumn
            Get
                Return Me.columnMarketValueDate
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                ' Like every accessor here it is read-only: callers can change properties of the
                ' returned DataColumn but cannot swap the column reference itself.
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DevCostFCColumn() As DataColumn
            Get
                Return Me.columnDevCostFC
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValueColumn() As DataColumn
            Get
                Return Me.columnBookValue
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValue1IntColumn() As DataColumn
            Get
                Return Me.columnBookValue1Int
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As DataColumn
            Get
                Return Me.columnMarketValueSC
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As DataColumn
            Get
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
            Get
                Return Me.columnRefMarketValueFC
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMarketValueColumn() As DataColumn
            Get
                Return Me.columnLastMarketValue
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As DataColumn
            Get
                ' Returns the stored reference without calling into the table's Columns
                ' collection, so reading it costs no name lookup.
                Return Me.columnExchgRate
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
            Get
                Return Me.columnUnrealisedGainsStock
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsStockColumn() As DataColumn
            Get
                Return Me.columnDRGainsStock
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsStockColumn() As DataColumn
            Get
                Return Me.columnCRGainsStock
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
            Get
                Return Me.columnUnrealisedGainsExchg
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsExchgColumn() As DataColumn
            Get
                Return Me.columnDRGainsExchg
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsExchgColumn() As DataColumn
            Get
                Return Me.columnCRGainsExchg
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValGainsColumn() As DataColumn
            Get
                Return Me.columnValGains
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckValReturnColumn() As DataColumn
            Get
                Return Me.columnCheckValReturn
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As DataColumn
            Get
                ' The accessor returns whatever reference the field holds, so code that caches it
                ' sees the same DataColumn object as later calls until the field is reassigned.
                Return Me.columnRatio
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCurrColumn() As DataColumn
            Get
                Return Me.columnPriceCurr
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As DataColumn
            Get
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueYTMColumn() As DataColumn
            Get
                Return Me.columnValueYTM
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As DataColumn
            Get
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAccruedIntColumn() As DataColumn
            Get
                Return Me.columnDRAccruedInt
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAccruedIntColumn() As DataColumn
            Get
                Return Me.columnCRAccruedInt
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationColumn() As DataColumn
            Get
                Return Me.columnAmortAccreation
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAmortAccreColumn() As DataColumn
            Get
                Return Me.columnDRAmortAccre
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAmortAccreColumn() As DataColumn
            Get
                Return Me.columnCRAmortAccre
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiminutionColumn() As DataColumn
            Get
                Return Me.columnDiminution
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRDiminutionColumn() As DataColumn
            Get
                Return Me.columnDRDiminution
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRDiminutionColumn() As DataColumn
            Get
                Return Me.columnCRDiminution
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As DataColumn
            Get
                ' Follows the same direct field return as the other accessors; the property name
                ' differs from the field only by the added Column suffix.
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As DataColumn
            Get
                Return Me.columnqIntSector
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRankColumn() As DataColumn
            Get
                Return Me.columnqRank
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BoardColumn() As DataColumn
            Get
                Return Me.columnBoard
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseCycleColumn() As DataColumn
            Get
                Return Me.columnCloseCycle
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As DataColumn
            Get
                Return Me.columnLCD
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As DataColumn
            Get
                Return Me.columnNCD
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndCalc_cColumn() As DataColumn
            Get
                ' The underscore and trailing lowercase letter are kept exactly as in the field
                ' name, so the property is BndCalc_cColumn, not a normalized form.
                Return Me.columnBndCalc_c
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExFaceValueColumn() As DataColumn
            Get
                Return Me.columnExFaceValue
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqColumn() As DataColumn
            Get
                Return Me.columnExPreAcq
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
            Get
                Return Me.columnExPreAcqSC
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreAcqSCColumn() As DataColumn
            Get
                Return Me.columnPreAcqSC
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TestValueColumn() As DataColumn
            Get
                ' Exposed in the same way as every other column; nothing in this accessor treats
                ' it differently from the value columns above.
                Return Me.columnTestValue
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
            Get
                Return Me.columnvaHedgeTagKey
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
            Get
                Return Me.columniMultiEvtFlag
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultipleColumn() As DataColumn
            Get
                Return Me.columnfPriceMultiple
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fRefPriceColumn() As DataColumn
            Get
                Return Me.columnfRefPrice
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iDeltaColumn() As DataColumn
            Get
                ' Last accessor in the column list; its field was declared last among the column
                ' fields.
                Return Me.columniDelta
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events: Changing and Deleting are meant for handlers that must see a row
        ''' before the change or deletion applies, and Changed and Deleted for handlers that react
        ''' afterwards. All four share one handler delegate type, so one method signature can serve
        ''' any of them.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMstNProdDetailRowChanging As pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEventHandler
        
        ''' <summary>
        ''' Handlers attach with AddHandler or a Handles clause on a WithEvents variable; the
        ''' declaration alone does not raise the event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMstNProdDetailRowChanged As pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEventHandler
        
        ''' <summary>
        ''' Shares the delegate type of the change events, so a handler written for changes can also
        ''' be attached here.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMstNProdDetailRowDeleting As pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEventHandler
        
        ''' <summary>
        ''' Counterpart to the Deleting event above and paired with it the same way Changed pairs
        ''' with Changing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMstNProdDetailRowDeleted As pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
