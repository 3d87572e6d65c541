' Defines part of a strongly typed DataSet, DsProGenBo, through two nested table types that sit on
' TypedTableBase. For the sp_UpdateBNDStagePdfHst table, it turns the base DataTable row
' notifications into typed events, removes typed rows, and builds the XML schema type used by XML
' serialization. It adds the DataSet's own schema to the caller's schema set only when no
' byte-identical copy is already there. For the pvLorvoVexPositionMstHstSelectCurrentGENHolding
' table, it keeps one DataColumn field per column and exposes each through a read-only property.
' That table also has constructors for a new table, for copying another table's settings and for
' deserialization, plus a row count, a typed indexer and typed row events.
Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_UpdateBNDStagePdfHstDataTable
        Inherits TypedTableBase(Of sp_UpdateBNDStagePdfHstRow)
        
        ''' <summary>
        ''' Overrides the hook DataTable calls after a row has been changed, so that listeners can
        ''' subscribe to an event whose argument carries sp_UpdateBNDStagePdfHstRow rather than the
        ''' untyped DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so handlers of the plain RowChanged event run before
            ' handlers of the typed event.
            MyBase.OnRowChanged(e)
            ' The hidden backing field that VB creates for the event is Nothing while no handler
            ' is attached; in that case no event argument object is built at all.
            If (Not (Me.sp_UpdateBNDStagePdfHstRowChangedEvent) Is Nothing) Then
                ' The cast relies on every row in this table being an sp_UpdateBNDStagePdfHstRow,
                ' and e.Action, such as Add, Change or Commit, is passed on unchanged.
                RaiseEvent sp_UpdateBNDStagePdfHstRowChanged(Me, New sp_UpdateBNDStagePdfHstRowChangeEvent(CType(e.Row,sp_UpdateBNDStagePdfHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the hook raised before a change is applied, while the row still holds
        ''' its prior state; an exception thrown by a typed handler propagates out of the operation
        ''' that changed the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base first, so the untyped RowChanging event fires ahead of the typed one.
            MyBase.OnRowChanging(e)
            ' Skips building the argument when nobody listens to the typed event.
            If (Not (Me.sp_UpdateBNDStagePdfHstRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_UpdateBNDStagePdfHstRowChanging(Me, New sp_UpdateBNDStagePdfHstRowChangeEvent(CType(e.Row,sp_UpdateBNDStagePdfHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been deleted, so the row handed to typed handlers is in the
        ''' Deleted state and reading its current values throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base first, so RowDeleted listeners on the plain DataTable event are notified before
            ' typed listeners.
            MyBase.OnRowDeleted(e)
            ' Same null check on the hidden backing field as in the other hooks.
            If (Not (Me.sp_UpdateBNDStagePdfHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_UpdateBNDStagePdfHstRowDeleted(Me, New sp_UpdateBNDStagePdfHstRowChangeEvent(CType(e.Row,sp_UpdateBNDStagePdfHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read, which makes this the
        ''' place for typed handlers that need them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base first, matching the order used by the other three hooks.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_UpdateBNDStagePdfHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_UpdateBNDStagePdfHstRowDeleting(Me, New sp_UpdateBNDStagePdfHstRowChangeEvent(CType(e.Row,sp_UpdateBNDStagePdfHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the Rows collection outright instead of marking it deleted, so a
        ''' later adapter update has no row left to send a delete command for; the row's Delete
        ''' method is the route when the stored record must go too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_UpdateBNDStagePdfHstRow(ByVal row As sp_UpdateBNDStagePdfHstRow)
            ' DataRowCollection.Remove amounts to Delete followed by AcceptChanges for that row,
            ' so RejectChanges cannot bring it back afterwards.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Static schema provider for XML serialization. It returns a complex type that describes
        ''' the table as free XSD content followed by a diffgram element, and it makes sure xs
        ''' contains the DataSet schema that the type depends on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The same type object is returned on both exit paths, so its content is completed
            ' before the schema set is inspected.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenBo supplies the namespace and the serializable schema; no row data
            ' is involved.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' First particle: any number of elements from the XSD namespace, meaning an inline
            ' schema may or may not precede the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle expresses maxOccurs="unbounded".
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates those elements only when a matching declaration is known
            ' and otherwise accepts them.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second particle: the diffgram element that carries the rows, required once because
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed to the namespace declared by a new DsProGenBo, so the attribute follows any
            ' change to that DataSet's namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The table class name is stored as a literal string; renaming the class does not
            ' change this value.
            attribute2.FixedValue = "sp_UpdateBNDStagePdfHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema as an XmlSchema object; its TargetNamespace is the key used both
            ' to look it up in xs and to add it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A byte comparison is needed only when xs already holds some schema for that
            ' namespace; otherwise the method falls through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 receives the serialized DataSet schema once, and s2 is reused for each
                ' candidate schema from xs.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Written once, outside the loop, because the DataSet schema is the same for
                    ' every candidate.
                    dsSchema.Write(s1)
                    ' xs.Schemas(namespace) can hold more than one schema for the same target
                    ' namespace, so each one is tried in turn.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write stops the bytes of a longer earlier
                        ' candidate from trailing a shorter current one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first is a cheap filter; for example, 4210 bytes
                        ' against 4198 bytes skips the byte loop for that candidate.
                        If (s1.Length = s2.Length) Then
                            ' Both Write calls left their stream positioned at the end, so both
                            ' are rewound before reading.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each ReadByte call advances both streams by one byte, and the loop
                            ' stops at the first unequal pair or when s1 reaches its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the loop has brought s1 to its end, xs is treated as already
                            ' holding this schema and type is returned without adding another
                            ' copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return inside the loop and any exception thrown by Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or no candidate matched, so
            ' afterwards xs holds the schema that the returned type refers to.
            xs.Add(dsSchema)
            ' Callers get the same type whether or not the schema had to be added.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow)
        
        ''' <summary>
        ''' Each of these fields holds the DataColumn handed out by the property of the same name
        ''' without the column prefix; the properties return the field as it stands, so they yield
        ''' Nothing until the field has been assigned.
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
        
        Private columnValueYTM As DataColumn
        
        Private columnPriceCurr As DataColumn
        
        Private columnStockCurrency As DataColumn
        
        Private columnStockName As DataColumn
        
        Private columniCalcMethod As DataColumn
        
        Private columnBasis As DataColumn
        
        Private columnFrequency As DataColumn
        
        Private columnqCPCode As DataColumn
        
        Private columnfIntRate As DataColumn
        
        Private columnPaymentFormula As DataColumn
        
        Private columnqInvType As DataColumn
        
        Private columnValMethod As DataColumn
        
        Private columnDerTypeDesc As DataColumn
        
        ''' <summary>
        ''' Creates an empty table under its fixed name, with the InitClass call wrapped in the
        ''' DataTable BeginInit and EndInit pair so that its work runs as a single initialization
        ''' block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before initialization starts, so it is already in place while
            ' InitClass runs.
            Me.TableName = "pvLorvoVexPositionMstHstSelectCurrentGENHolding"
            ' The BeginInit and EndInit order matters: EndInit completes what was deferred since
            ' BeginInit, so InitClass must sit between them.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a table that takes settings, not rows, from an existing table; the source table
        ''' must belong to a DataSet, because table.DataSet is read without a check and a Nothing
        ''' there throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value, so a source that simply inherited the setting leaves this table
            ' inheriting too.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which means by culture name; a table set to
            ' en-US inside a DataSet set to en-GB gets en-US copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' An empty Namespace on both sides counts as equal, so nothing is copied in that case.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they have no
            ' DataSet-level default to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor; the base restores the table from info and context first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' InitVars runs only after the base constructor has rebuilt the columns, so anything
            ' it reads from the table is already present.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like every column property below, this returns the cached field directly, with no lookup
        ''' by column name on each access.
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
        
        ''' <summary>
        ''' The column behind this property is separate from the one behind BookValueColumn; the two
        ''' fields are not linked in any way in this class.
        ''' </summary>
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
        Public ReadOnly Property ValueYTMColumn() As DataColumn
            Get
                Return Me.columnValueYTM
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
        Public ReadOnly Property StockCurrencyColumn() As DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iCalcMethodColumn() As DataColumn
            Get
                Return Me.columniCalcMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BasisColumn() As DataColumn
            Get
                Return Me.columnBasis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FrequencyColumn() As DataColumn
            Get
                Return Me.columnFrequency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fIntRateColumn() As DataColumn
            Get
                Return Me.columnfIntRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentFormulaColumn() As DataColumn
            Get
                Return Me.columnPaymentFormula
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As DataColumn
            Get
                Return Me.columnqInvType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValMethodColumn() As DataColumn
            Get
                Return Me.columnValMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DerTypeDescColumn() As DataColumn
            Get
                Return Me.columnDerTypeDesc
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps this count out of designer property grids, where it would
        ''' otherwise show up as a table property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows still contains rows in the Deleted state until AcceptChanges runs, so after
                ' deleting 1 of 5 rows this still returns 5.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(i) returns the typed row at position i in Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
            Get
                ' An index outside 0 to Count minus 1 throws from the Rows collection, while the
                ' cast holds for rows this table creates.
                Return CType(Me.Rows(index),pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed event for a row about to change; VB stores its handler list in a hidden field
        ''' named after the event with an Event suffix, the same kind of field the hooks of the
        ''' other table test for Nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChanging As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEventHandler
        
        ''' <summary>
        ''' Typed event for a row that has just changed, declared with the same handler delegate
        ''' type as the Changing event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChanged As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEventHandler
        
        ''' <summary>
        ''' Typed event for a row about to be deleted, while its values are still readable.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowDeleting As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
