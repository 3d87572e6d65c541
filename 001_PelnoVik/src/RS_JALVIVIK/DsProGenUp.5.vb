' Holds members of two typed DataTable classes nested in the DsProGenUp DataSet: one for
' sp_RptUPricingTrnSelectByDate rows and one named LorvoVexUnitPricingTrn. In the first, new rows
' flow from the base NewRow through NewRowFromBuilder, so every row is the typed row class. Its
' row notifications pass from the base DataTable through the OnRow* overrides into typed events
' that carry the typed row and its DataRowAction. GetTypedTableSchema gives XML serialization a
' table type made of an any-element sequence plus a diffgram element. It also adds the dataset's
' schema to the caller's schema set unless a byte-identical copy is already there. The second
' class keeps each column in a private field behind a read-only property, and has a public, a
' copying and a deserializing constructor.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_RptUPricingTrnSelectByDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RptUPricingTrnSelectByDateRow)
            
            ''' <summary>
            ''' Returns a new detached row already typed as sp_RptUPricingTrnSelectByDateRow; it is
            ''' not part of the table's contents until the caller adds it to Rows. The cast cannot
            ''' fail, because the base NewRow builds its row through NewRowFromBuilder below, which
            ''' always returns this row type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_RptUPricingTrnSelectByDateRow() As sp_RptUPricingTrnSelectByDateRow
                Return CType(Me.NewRow,sp_RptUPricingTrnSelectByDateRow)
            End Function
            
            ''' <summary>
            ''' Row factory the base DataTable calls when it creates a row object, NewRow included.
            ''' Returning the typed row here is what lets Newsp_RptUPricingTrnSelectByDateRow and
            ''' the OnRow* overrides cast e.Row without checking. Changing the returned type would
            ''' make those casts throw InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_RptUPricingTrnSelectByDateRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row class this table holds; the base uses it when it
            ''' creates arrays of rows. It must name the same class that NewRowFromBuilder returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_RptUPricingTrnSelectByDateRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first, so the plain DataTable.RowChanged event fires before the typed
            ''' one. It then re-raises the change with the same row, cast to the typed class, and
            ''' the same Action. For example, after Rows.Add(row), handlers of both events see
            ''' Action = Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' VB keeps a hidden backing field for each event, named after the event plus
                ' Event, which stays Nothing until a handler is attached. Testing it skips
                ' building a change-event object that no handler would receive.
                If (Not (Me.sp_RptUPricingTrnSelectByDateRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_RptUPricingTrnSelectByDateRowChanged(Me, New sp_RptUPricingTrnSelectByDateRowChangeEvent(CType(e.Row,sp_RptUPricingTrnSelectByDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is applied, again after the base handler. If a handler of the
            ''' untyped RowChanging event throws, the exception leaves this method before the typed
            ''' event is raised, and the change is not made.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_RptUPricingTrnSelectByDateRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_RptUPricingTrnSelectByDateRowChanging(Me, New sp_RptUPricingTrnSelectByDateRowChangeEvent(CType(e.Row,sp_RptUPricingTrnSelectByDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been deleted, so the row passed on is in the Deleted state.
            ''' Typed handlers can read its values only through DataRowVersion.Original; reading the
            ''' current version throws DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_RptUPricingTrnSelectByDateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_RptUPricingTrnSelectByDateRowDeleted(Me, New sp_RptUPricingTrnSelectByDateRowChangeEvent(CType(e.Row,sp_RptUPricingTrnSelectByDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the delete takes effect, so typed handlers still see the row with its
            ''' current values. The cast is safe because rows of this table come from
            ''' NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_RptUPricingTrnSelectByDateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_RptUPricingTrnSelectByDateRowDeleting(Me, New sp_RptUPricingTrnSelectByDateRowChangeEvent(CType(e.Row,sp_RptUPricingTrnSelectByDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the Rows collection outright, which works like Delete followed
            ''' by AcceptChanges on that row. Unlike a plain Delete, it leaves no Deleted row behind
            ''' for a later data adapter update to send.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_RptUPricingTrnSelectByDateRow(ByVal row As sp_RptUPricingTrnSelectByDateRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider used by XML serialization. It builds a complex type whose content is
            ''' any number of XML Schema elements followed by one diffgram element, and adds two
            ''' fixed-value attributes. It also makes sure the DsProGenUp schema is in the caller's
            ''' set. The returned type is built the same way on every call; the only thing a call
            ''' can vary is whether xs gains a schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenUp is created only to read its Namespace and its serializable
                ' schema. It holds no rows from any live dataset.
                Dim ds As DsProGenUp = New DsProGenUp()
                ' First particle: elements from the XML Schema namespace, zero or more. MinOccurs
                ' is 0, and the schema object model treats MaxOccurs = Decimal.MaxValue as
                ' unbounded, so an inline schema may appear or may be absent.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates these elements where a matching schema is known and
                ' lets the others through without error.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second particle: exactly one element in the diffgram namespace, from MinOccurs 1
                ' and the default MaxOccurs of 1. It follows the optional schema elements in the
                ' sequence.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, the dataset's Namespace here and the literal
                ' table class name below. Under XML Schema rules, an instance that gives either
                ' attribute a different value fails validation against this type.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_RptUPricingTrnSelectByDateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Serializable schema of the whole dataset. Its TargetNamespace decides which
                ' schemas already in xs are compared against it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds schemas in that namespace;
                ' otherwise control falls through and the schema is added at once.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1. Each candidate is
                        ' re-serialized into s2, which is truncated first so that bytes left from
                        ' a longer earlier candidate cannot make lengths or contents look equal.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter. For example, a
                            ' 1,200-byte s1 against a 1,180-byte candidate is skipped without
                            ' reading either stream.
                            If (s1.Length = s2.Length) Then
                                ' Both positions are reset because Write left each stream
                                ' positioned at its end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per test and stops at the first
                                ' differing pair or at the end of s1. For two equal 1,200-byte
                                ' streams it ends with s1.Position = 1,200. A difference at the
                                ' 40th byte stops it with Position at 40, well below Length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means this candidate matched byte for
                                ' byte. The type is returned without adding a second copy of the
                                ' schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try block, including the early Return inside
                        ' the loop and any exception thrown by Write, so both memory streams are
                        ' closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs held no schema in the namespace or none matched byte for byte.
                ' The dataset schema is then added, so a same-namespace schema that differs leaves
                ' both schemas in xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexUnitPricingTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexUnitPricingTrnRow)
            
            ''' <summary>
            ''' Each private field backs the read-only property of the same name plus Column, which
            ''' returns it exactly as stored. A property read before its field is assigned returns
            ''' Nothing.
            ''' </summary>
            Private columnUnitPricingFlag As Global.System.Data.DataColumn
            
            Private columnqUPTID As Global.System.Data.DataColumn
            
            Private columnValDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnBuyPrice As Global.System.Data.DataColumn
            
            Private columnSellPrice As Global.System.Data.DataColumn
            
            Private columnValPrice As Global.System.Data.DataColumn
            
            Private columnLastValPrice As Global.System.Data.DataColumn
            
            Private columnTWRRPrice As Global.System.Data.DataColumn
            
            Private columnSecReturn As Global.System.Data.DataColumn
            
            Private columnTranPnL As Global.System.Data.DataColumn
            
            Private columnUnrealisedGains As Global.System.Data.DataColumn
            
            Private columnTotalUnits As Global.System.Data.DataColumn
            
            Private columnUnitsCreated As Global.System.Data.DataColumn
            
            Private columnUnitsReInvest As Global.System.Data.DataColumn
            
            Private columnUnitsBonus As Global.System.Data.DataColumn
            
            Private columnNetCapital As Global.System.Data.DataColumn
            
            Private columnNetDistriEqual As Global.System.Data.DataColumn
            
            Private columnGAV As Global.System.Data.DataColumn
            
            Private columnNAV As Global.System.Data.DataColumn
            
            Private columnEquityLoc As Global.System.Data.DataColumn
            
            Private columnEquityFor As Global.System.Data.DataColumn
            
            Private columnBond As Global.System.Data.DataColumn
            
            Private columnRepo As Global.System.Data.DataColumn
            
            Private columnCash As Global.System.Data.DataColumn
            
            Private columnInvestDebtor As Global.System.Data.DataColumn
            
            Private columnInvestCreditor As Global.System.Data.DataColumn
            
            Private columnMngtDebtor As Global.System.Data.DataColumn
            
            Private columnMngtCreditor As Global.System.Data.DataColumn
            
            Private columnDivAccrual As Global.System.Data.DataColumn
            
            Private columnDivTaxRec As Global.System.Data.DataColumn
            
            Private columnOthDebtor As Global.System.Data.DataColumn
            
            Private columnOthCreditor As Global.System.Data.DataColumn
            
            Private columnProTax As Global.System.Data.DataColumn
            
            Private columnProDistri As Global.System.Data.DataColumn
            
            Private columnMngFeeBF As Global.System.Data.DataColumn
            
            Private columnTrusteeFeeBF As Global.System.Data.DataColumn
            
            Private columnAuditorFeeBF As Global.System.Data.DataColumn
            
            Private columnTaxAgentFeeBF As Global.System.Data.DataColumn
            
            Private columnCustodianFeeBF As Global.System.Data.DataColumn
            
            Private columnBrokerageFeeBF As Global.System.Data.DataColumn
            
            Private columnMngRebateBF As Global.System.Data.DataColumn
            
            Private columnMngFee As Global.System.Data.DataColumn
            
            Private columnMngRebate As Global.System.Data.DataColumn
            
            Private columnTrusteeFee As Global.System.Data.DataColumn
            
            Private columnUnitsBonusRate As Global.System.Data.DataColumn
            
            Private columnDistributionRate As Global.System.Data.DataColumn
            
            Private columnIncomeDistributed As Global.System.Data.DataColumn
            
            Private columnDivEqualisation As Global.System.Data.DataColumn
            
            Private columnAISFee As Global.System.Data.DataColumn
            
            Private columnAIMFee As Global.System.Data.DataColumn
            
            Private columnOtherCost As Global.System.Data.DataColumn
            
            Private columnTaxableIncome As Global.System.Data.DataColumn
            
            Private columnTaxAllowExpenses As Global.System.Data.DataColumn
            
            Private columnTaxPaid As Global.System.Data.DataColumn
            
            Private columnTaxRefund As Global.System.Data.DataColumn
            
            Private columnUnitsDistributed As Global.System.Data.DataColumn
            
            Private columnTWRR As Global.System.Data.DataColumn
            
            Private columnMER As Global.System.Data.DataColumn
            
            Private columnIncomeFundReturn As Global.System.Data.DataColumn
            
            Private columnUnitHolderAsset As Global.System.Data.DataColumn
            
            Private columnReserve As Global.System.Data.DataColumn
            
            Private columnCIS As Global.System.Data.DataColumn
            
            Private columnForBank As Global.System.Data.DataColumn
            
            Private columnAuditor As Global.System.Data.DataColumn
            
            Private columnCustodian As Global.System.Data.DataColumn
            
            Private columnBrokerage As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnUnitsRedeem As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Each of these events uses the LorvoVexUnitPricingTrnRowChangeEventHandler delegate.
            ''' As with the sp_Rpt table, VB gives each event a hidden backing field named after the
            ''' event plus Event, which stays Nothing until a handler is added with AddHandler or
            ''' Handles.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexUnitPricingTrnRowChanging As LorvoVexUnitPricingTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexUnitPricingTrnRowChanged As LorvoVexUnitPricingTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexUnitPricingTrnRowDeleting As LorvoVexUnitPricingTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexUnitPricingTrnRowDeleted As LorvoVexUnitPricingTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Builds an empty table named LorvoVexUnitPricingTrn. InitClass is called between
            ''' BeginInit and EndInit, so the table is in its initializing state for the whole of
            ''' that call and leaves it only at EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' DataSet.Tables lookups by name and the element name in the table's XML both use
                ' this TableName. Changing it changes which existing XML and name lookups match
                ' this table.
                Me.TableName = "LorvoVexUnitPricingTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from another DataTable, not its data: no rows or columns are taken
            ''' from table here. The table must belong to a DataSet, because table.DataSet is read
            ''' three times and a Nothing value would throw NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table's
                ' value differs from its DataSet's value. Settings that simply match the dataset
                ' are left unset here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names. Two distinct CultureInfo objects
                ' for en-US therefore count as equal, and Locale is not set.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison against the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base rebuilds the table from info and context, and
            ''' InitVars runs only after that. Moving the InitVars call before MyBase.New is not
            ''' allowed in VB, and the base call is what restores the table that InitVars then sees.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Passing this column as the row indexer, as in row(table.UnitPricingFlagColumn),
            ''' avoids looking the column up by name. The column belongs to this table, so using it
            ''' to index a row of another table throws ArgumentException, even if that table has a
            ''' column of the same name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitPricingFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitPricingFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other accessors, this has no setter, so callers cannot replace the column
            ''' object. They can still change the column's own properties, such as DefaultValue or
            ''' Caption.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUPTIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUPTID
                End Get
            End Property
            
            ''' <summary>
            ''' row.IsNull(ValDateColumn) tests for a DBNull value through this column object,
            ''' without going through any typed getter.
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
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SellPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSellPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastValPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastValPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TWRRPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTWRRPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecReturnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecReturn
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Compute and Select take expression strings, not column objects, so pass
            ''' ColumnName. For example, Compute("Sum(" &amp; TranPnLColumn.ColumnName &amp; ")",
            ''' "") sums the column over all rows, and yields DBNull when the table has no rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranPnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalUnitsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalUnits
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsCreatedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitsCreated
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsReInvestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitsReInvest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsBonusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitsBonus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetCapitalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetCapital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetDistriEqualColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetDistriEqual
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GAVColumn() As Global.System.Data.DataColumn
                Get
                    ' row(GAVColumn, DataRowVersion.Original) reads the value as of the last
                    ' AcceptChanges. Comparing it with the current version shows whether this
                    ' field has been edited since then.
                    Return Me.columnGAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EquityLocColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEquityLoc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EquityForColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEquityFor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BondColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBond
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RepoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRepo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashColumn() As Global.System.Data.DataColumn
                Get
                    ' The column object can also be passed to DataRow.SetColumnError and
                    ' GetColumnError to attach or read a validation message for this one field.
                    Return Me.columnCash
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InvestDebtorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInvestDebtor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InvestCreditorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInvestCreditor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngtDebtorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngtDebtor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngtCreditorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngtCreditor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DivAccrualColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDivAccrual
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DivTaxRecColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDivTaxRec
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthDebtorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthDebtor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCreditorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthCreditor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProDistriColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProDistri
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngFeeBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFeeBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AuditorFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAuditorFeeBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxAgentFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxAgentFeeBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianFeeBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBrokerageFeeBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngRebateBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngRebateBF
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView sorted by this column needs its name, for example view.Sort =
            ''' MngFeeColumn.ColumnName &amp; " DESC".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngRebateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngRebate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsBonusRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitsBonusRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistributionRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDistributionRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IncomeDistributedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIncomeDistributed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DivEqualisationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDivEqualisation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AISFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAISFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AIMFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAIMFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherCostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxableIncomeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxableIncome
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxAllowExpensesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxAllowExpenses
                End Get
            End Property
            
            ''' <summary>
            ''' row.IsNull(TaxPaidColumn) and Convert.IsDBNull(row(TaxPaidColumn)) both test this
            ''' field for a missing value; the second reads the value itself through the column
            ''' indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxPaidColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxPaid
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
