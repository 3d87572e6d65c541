' Gives the DsProUTFFo DataSet strongly typed ADO.NET tables. The first table holds unit-price
' rows keyed on the pair of stock code and value date, with eight further required price,
' high-water-mark and entry columns. The second table holds the columns of a transaction view:
' fund, stock, agent, price, fee, commission, tax, proceeds and date fields. Rows enter through
' NewRow or the Add methods, change events are re-raised with typed rows, and GetTypedTableSchema
' publishes each table's XML schema. Column objects are built once, then located again by name
' after cloning so the typed fields stay tied to the table's own columns.
Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoUTFUnitPricesTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoUTFUnitPricesTrnRow)
        
        ''' <summary>
        ''' Changing and Changed are raised around adds and edits, and Deleting and Deleted around
        ''' deletions, each with the typed row and the DataRowAction; a handler that throws during
        ''' Changing or Deleting stops the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoUTFUnitPricesTrnRowChanging As BoUTFUnitPricesTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoUTFUnitPricesTrnRowChanged As BoUTFUnitPricesTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoUTFUnitPricesTrnRowDeleting As BoUTFUnitPricesTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoUTFUnitPricesTrnRowDeleted As BoUTFUnitPricesTrnRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from NewBoUTFUnitPricesTrnRow on this table and not already be in a
        ''' table; Rows.Add throws if it belongs elsewhere, if a required column is DBNull, or if
        ''' its stock code and value date pair already exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoUTFUnitPricesTrnRow(ByVal row As BoUTFUnitPricesTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call. Example: calling it twice with the same
        ''' qStockCode and ValueDate throws ConstraintException on the second call, because that
        ''' pair is the primary key; the same stock code on two different value dates is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoUTFUnitPricesTrnRow(ByVal qStockCode As String, ByVal ValueDate As Date, ByVal BuyPrice As Double, ByVal RedeemPrice As Double, ByVal ValuePrice As Double, ByVal ValuePrice12D As Double, ByVal HWM As Double, ByVal GrossPerfFeePrice As Double, ByVal KeyInBy As String, ByVal KeyInDate As Date) As BoUTFUnitPricesTrnRow
            ' NewRow returns a typed row because NewRowFromBuilder creates one, so this cast
            ' cannot fail.
            Dim rowBoUTFUnitPricesTrnRow As BoUTFUnitPricesTrnRow = CType(Me.NewRow,BoUTFUnitPricesTrnRow)
            ' Positions must match the column order set up in InitClass (qStockCode, ValueDate,
            ' BuyPrice, RedeemPrice, ValuePrice, ValuePrice12D, HWM, GrossPerfFeePrice, KeyInBy,
            ' KeyInDate); reordering either side silently writes values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {qStockCode, ValueDate, BuyPrice, RedeemPrice, ValuePrice, ValuePrice12D, HWM, GrossPerfFeePrice, KeyInBy, KeyInDate}
            ' Values are checked column by column on assignment, so a KeyInBy or qStockCode longer
            ' than 50 characters fails here, before the row is in the table.
            rowBoUTFUnitPricesTrnRow.ItemArray = columnValuesArray
            ' Adding is what fires the Changing and Changed events and the unique-key check; until
            ' this line the row is detached.
            Me.Rows.Add(rowBoUTFUnitPricesTrnRow)
            Return rowBoUTFUnitPricesTrnRow
        End Function
        
        ''' <summary>
        ''' Rows.Find relies on the primary key set by the constraint in InitClass, with the key
        ''' values in the same order (stock code, then value date). It returns Nothing when no row
        ''' matches, so callers must test the result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCodeValueDate(ByVal qStockCode As String, ByVal ValueDate As Date) As BoUTFUnitPricesTrnRow
            ' The date must match the stored value exactly, time part included, for the key to be
            ' found.
            Return CType(Me.Rows.Find(New Object() {qStockCode, ValueDate}),BoUTFUnitPricesTrnRow)
        End Function
        
        ''' <summary>
        ''' The copy has the schema, constraints and primary key but no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance, so the cast to this typed
            ' class succeeds.
            Dim cln As BoUTFUnitPricesTrnDataTable = CType(MyBase.Clone,BoUTFUnitPricesTrnDataTable)
            ' Rebinds the copy's column fields to the columns the copy itself holds, so its typed
            ' accessors read the clone's columns and not this table's.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a new empty table of the same kind, such as
        ''' when cloning, so copies keep the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoUTFUnitPricesTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Finds each column by name in the existing collection; a name not present leaves its
        ''' field Nothing, so these names must stay in step with the ones used in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnBuyPrice = MyBase.Columns("BuyPrice")
            Me.columnRedeemPrice = MyBase.Columns("RedeemPrice")
            Me.columnValuePrice = MyBase.Columns("ValuePrice")
            Me.columnValuePrice12D = MyBase.Columns("ValuePrice12D")
            Me.columnHWM = MyBase.Columns("HWM")
            Me.columnGrossPerfFeePrice = MyBase.Columns("GrossPerfFeePrice")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        ''' <summary>
        ''' Creates the ten columns in a fixed order, which defines the ItemArray positions used
        ''' when adding rows, then adds the key constraint and the null and length rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnBuyPrice = New Global.System.Data.DataColumn("BuyPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyPrice)
            Me.columnRedeemPrice = New Global.System.Data.DataColumn("RedeemPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemPrice)
            Me.columnValuePrice = New Global.System.Data.DataColumn("ValuePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuePrice)
            Me.columnValuePrice12D = New Global.System.Data.DataColumn("ValuePrice12D", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuePrice12D)
            Me.columnHWM = New Global.System.Data.DataColumn("HWM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHWM)
            Me.columnGrossPerfFeePrice = New Global.System.Data.DataColumn("GrossPerfFeePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossPerfFeePrice)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' The last argument marks this unique constraint as the primary key, so the table's
            ' PrimaryKey becomes (qStockCode, ValueDate); Find depends on this, and any add or
            ' edit that repeats an existing pair throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode, Me.columnValueDate}, true))
            ' Every column rejects DBNull, so a row left with DBNull in any column throws
            ' NoNullAllowedException when it is added.
            Me.columnqStockCode.AllowDBNull = false
            ' Strings longer than 50 characters are rejected on assignment; KeyInBy has the same
            ' limit.
            Me.columnqStockCode.MaxLength = 50
            Me.columnValueDate.AllowDBNull = false
            Me.columnBuyPrice.AllowDBNull = false
            Me.columnRedeemPrice.AllowDBNull = false
            Me.columnValuePrice.AllowDBNull = false
            Me.columnValuePrice12D.AllowDBNull = false
            Me.columnHWM.AllowDBNull = false
            Me.columnGrossPerfFeePrice.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row; it is not in Rows and Find cannot see it until it is passed to
        ''' AddBoUTFUnitPricesTrnRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoUTFUnitPricesTrnRow() As BoUTFUnitPricesTrnRow
            Return CType(Me.NewRow,BoUTFUnitPricesTrnRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this, which is why every row of this table is a BoUTFUnitPricesTrnRow and
        ''' the casts elsewhere in the class hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoUTFUnitPricesTrnRow(builder)
        End Function
        
        ''' <summary>
        ''' The base class uses this when it creates row arrays, so arrays it returns, such as from
        ''' Select, hold the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoUTFUnitPricesTrnRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so listeners on the plain RowChanged event run before the
        ''' typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The Event field is the delegate behind the event; when no handler is attached, no
            ' event argument is allocated.
            If (Not (Me.BoUTFUnitPricesTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoUTFUnitPricesTrnRowChanged(Me, New BoUTFUnitPricesTrnRowChangeEvent(CType(e.Row,BoUTFUnitPricesTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed; an exception from a handler stops the add or
        ''' edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoUTFUnitPricesTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoUTFUnitPricesTrnRowChanging(Me, New BoUTFUnitPricesTrnRowChangeEvent(CType(e.Row,BoUTFUnitPricesTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs the row is in the Deleted state, so its current values can no
        ''' longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoUTFUnitPricesTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoUTFUnitPricesTrnRowDeleted(Me, New BoUTFUnitPricesTrnRowChangeEvent(CType(e.Row,BoUTFUnitPricesTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion; a handler that throws leaves the row in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoUTFUnitPricesTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoUTFUnitPricesTrnRowDeleting(Me, New BoUTFUnitPricesTrnRowChangeEvent(CType(e.Row,BoUTFUnitPricesTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and discards it at once, so unlike DataRow.Delete it leaves
        ''' no row in the Deleted state for a later adapter update to find.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoUTFUnitPricesTrnRow(ByVal row As BoUTFUnitPricesTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Serializers use the complex type returned here for this table. It accepts any inline XML
        ''' Schema content and at least one diffgram element, and it records the DataSet namespace
        ''' and table type name as fixed attributes. It also makes sure the DataSet schema is
        ''' present in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance supplies the namespace and the serializable schema.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' Lets any number of elements from the XML Schema namespace (an inline schema),
            ' including none, appear first.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs 1 requires at least one diffgram element after the schema.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes tie the serialized content to this DataSet's namespace.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoUTFUnitPricesTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema is compared with any schemas in xs that share its target namespace, so
            ' the same definition is not added twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs has nothing for this target namespace the comparison is skipped and the
            ' schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds this schema once, and each candidate is written into s2 for a
                    ' byte-by-byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes left over from a longer
                        ' earlier candidate out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length are passed over without reading
                        ' any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Walks both streams in step and stops at the end of s1 or at the
                            ' first read where the two bytes differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match; the type is returned and
                            ' xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed on every path, including the early return
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Runs when no candidate matched or none existed, so xs gains this DataSet's schema.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_UTFGetEditnReversalViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UTFGetEditnReversalViewRow)
        
        ''' <summary>
        ''' Each field holds one column of the transaction view table and is exposed read-only
        ''' through the matching Column property; it stays Nothing until a column is assigned to it.
        ''' </summary>
        Private columnqEventTrxID As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnFundPrefixMap As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnAgentCode As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnTranPrice As Global.System.Data.DataColumn
        
        Private columnSCGrossProceed As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnValueDate As Global.System.Data.DataColumn
        
        Private columnPayDate As Global.System.Data.DataColumn
        
        Private columnUPFrCharRate As Global.System.Data.DataColumn
        
        Private columnUPFrCharAmt As Global.System.Data.DataColumn
        
        Private columnCpgUpFrAmt As Global.System.Data.DataColumn
        
        Private columnOtherFee As Global.System.Data.DataColumn
        
        Private columnBaseCommRate As Global.System.Data.DataColumn
        
        Private columnBaseCommAmt As Global.System.Data.DataColumn
        
        Private columnCpgCommAmt As Global.System.Data.DataColumn
        
        Private columnVAT As Global.System.Data.DataColumn
        
        Private columnTranExpenses As Global.System.Data.DataColumn
        
        Private columnSCNetProceed As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnContractNote As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnServiceFee As Global.System.Data.DataColumn
        
        Private columnTrnDesc As Global.System.Data.DataColumn
        
        Private columnSettCurrency As Global.System.Data.DataColumn
        
        Private columnSCNetInvAmt As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a stand-alone table named for the view, with its columns set up before first use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UTFGetEditnReversalView"
            ' BeginInit and EndInit put the table into initialization mode while InitClass sets up
            ' the schema, then finish it.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table. table must belong to a DataSet, because each
        ''' comparison reads table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' source DataSet. Otherwise this table keeps following whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. Example: a source table and DataSet both using
            ' the same culture name leave Locale unset here.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they have no
            ' DataSet-level counterpart.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized; the base constructor restores the table's contents
        ''' from info.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Calls InitVars instead of InitClass because the columns already exist after the base
            ' constructor; only the typed fields need to be pointed at them.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the stored DataColumn so callers can reference a column in
        ''' code without naming it as a string; it returns Nothing if the field has not been set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventTrxID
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
        Public ReadOnly Property FundPrefixMapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundPrefixMap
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
        Public ReadOnly Property AgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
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
        Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCGrossProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCGrossProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPFrCharRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPFrCharRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPFrCharAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPFrCharAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Same row events as the unit-price table, typed for this table's rows: Changing and
        ''' Changed around adds and edits, and Deleting and Deleted around deletions.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetEditnReversalViewRowChanging As sp_UTFGetEditnReversalViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetEditnReversalViewRowChanged As sp_UTFGetEditnReversalViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetEditnReversalViewRowDeleting As sp_UTFGetEditnReversalViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetEditnReversalViewRowDeleted As sp_UTFGetEditnReversalViewRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
