' Declares strongly typed DataTable classes nested in the DsProBndBo DataSet, each fixing its
' columns, types and limits so rows can be read and written through typed members instead of
' column name strings. In sp_GetBndMstFundViewDataTable, InitClass builds the column set, the row
' factory overrides make the base DataTable create typed rows, and the OnRow overrides pass each
' base row event on to a matching typed event. GetTypedTableSchema gives XmlSerializer a schema
' for the table and adds the whole DataSet schema to the caller's schema set unless a byte
' comparison finds a copy already there. The sp_GetBndMstStockViewDataTable constructors set the
' table name and, when building from scratch, run BeginInit, InitClass and EndInit in that order.
' Its column properties, Count and indexer then expose that state.
Option Strict Off
Option Explicit On

Namespace RenvaNor
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetBndMstFundViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetBndMstFundViewRow)
            
            ''' <summary>
            ''' Creates every column, adds it to the table, and then applies null, length and
            ''' read-only limits. All columns are added before any limit is set, so the order of the
            ''' Add calls alone fixes each column's ordinal position. Inserting a column in the
            ''' middle shifts the ordinals of every later column, which matters to any code that
            ''' reads row values by position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Every column uses MappingType.Element, so XML written from this table puts each
                ' value in its own child element rather than in an attribute.
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                ' MarketValueFC is stored as Double while CostFC and the other cost columns are
                ' Decimal, so arithmetic that mixes these values needs an explicit conversion,
                ' because Option Strict is off and VB would otherwise convert them implicitly.
                Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnAvgCost = New Global.System.Data.DataColumn("AvgCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCost)
                Me.columnAvgCostSC = New Global.System.Data.DataColumn("AvgCostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCostSC)
                ' The two sector columns hold Short values. Loading a number outside the Int16
                ' range, such as 40000, fails the column's type conversion.
                Me.columnqKLSESector = New Global.System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnUnGnL = New Global.System.Data.DataColumn("UnGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnGnL)
                Me.columnTTrade = New Global.System.Data.DataColumn("TTrade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTTrade)
                Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New Global.System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnTenor = New Global.System.Data.DataColumn("Tenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTenor)
                Me.columnPVBP = New Global.System.Data.DataColumn("PVBP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPVBP)
                Me.columnAmortAccreation = New Global.System.Data.DataColumn("AmortAccreation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnSectorName = New Global.System.Data.DataColumn("SectorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSectorName)
                ' Rows with DBNull in MaturityDate, qStockCode, PurchaseYTM, ValueYTM, qMasterID
                ' or PurchaseDate are rejected when the row is added or its edit ends. None of the
                ' other columns sets AllowDBNull, so they accept DBNull.
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                ' MaxLength limits apply only to the String columns. Assigning a longer string,
                ' for example a 51-character qStockCode, throws an ArgumentException rather than
                ' cutting the value short.
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.MaxLength = 200
                ' ReadOnly columns take values while a row is being built or loaded, but once the
                ' row belongs to the table, changing UnitFaceValue or any other column marked here
                ' throws a ReadOnlyException.
                Me.columnUnitFaceValue.ReadOnly = true
                Me.columnMarketValueFC.ReadOnly = true
                Me.columnCostFC.ReadOnly = true
                Me.columnCostSC.ReadOnly = true
                Me.columnAvgCost.ReadOnly = true
                Me.columnAvgCostSC.ReadOnly = true
                Me.columnPrice.ReadOnly = true
                Me.columnUnGnL.ReadOnly = true
                Me.columnTTrade.ReadOnly = true
                Me.columnqAssetClass.MaxLength = 10
                Me.columnPurchaseYTM.AllowDBNull = false
                Me.columnValueYTM.AllowDBNull = false
                Me.columnAccruedInterest.ReadOnly = true
                Me.columnqMasterID.AllowDBNull = false
                ' qMasterID is both required and capped at 26 characters, so an empty value is not
                ' DBNull and passes, while a 27-character value fails.
                Me.columnqMasterID.MaxLength = 26
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnTenor.ReadOnly = true
                Me.columnPVBP.ReadOnly = true
                Me.columnAmortAccreation.ReadOnly = true
                ' StockCurrency accepts at most three characters, and a longer code is rejected
                ' rather than truncated.
                Me.columnStockCurrency.MaxLength = 3
                Me.columnSectorName.MaxLength = 150
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetBndMstFundViewRow() As sp_GetBndMstFundViewRow
                ' NewRow goes through NewRowFromBuilder below, so this cast always succeeds. The
                ' row it returns is detached and only joins the table, and the constraints from
                ' InitClass only apply, once it is passed to Rows.Add.
                Return CType(Me.NewRow,sp_GetBndMstFundViewRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base DataTable calls this factory whenever it creates a row, both for NewRow
                ' and while loading data, so every row the table holds is a
                ' sp_GetBndMstFundViewRow.
                Return New sp_GetBndMstFundViewRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base class uses this type when it creates row arrays, so arrays it returns,
                ' such as the results of Select, can be cast to typed row arrays.
                Return GetType(sp_GetBndMstFundViewRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers of the plain RowChanged event see the
                ' change before handlers of the typed event do.
                MyBase.OnRowChanged(e)
                ' The compiler-provided backing field of the event is tested so the typed argument
                ' object is only built when at least one handler is attached. The cast of e.Row
                ' cannot fail, because the factory above creates only typed rows.
                If (Not (Me.sp_GetBndMstFundViewRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetBndMstFundViewRowChanged(Me, New sp_GetBndMstFundViewRowChangeEvent(CType(e.Row,sp_GetBndMstFundViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The typed Changing event is raised before the proposed values are committed. An
                ' exception thrown by a typed handler propagates out of the change in the same way
                ' as one thrown by a plain RowChanging handler.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetBndMstFundViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetBndMstFundViewRowChanging(Me, New sp_GetBndMstFundViewRowChangeEvent(CType(e.Row,sp_GetBndMstFundViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this event fires the row is in the Deleted state, so a handler that
                ' reads its current values gets a DeletedRowInaccessibleException. Only the
                ' original version of the values can still be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetBndMstFundViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetBndMstFundViewRowDeleted(Me, New sp_GetBndMstFundViewRowChangeEvent(CType(e.Row,sp_GetBndMstFundViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is still readable while Deleting fires, so a handler that needs the
                ' row's values must capture them here rather than in the Deleted event.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetBndMstFundViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetBndMstFundViewRowDeleting(Me, New sp_GetBndMstFundViewRowChangeEvent(CType(e.Row,sp_GetBndMstFundViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetBndMstFundViewRow(ByVal row As sp_GetBndMstFundViewRow)
                ' Rows.Remove takes the row out of the table completely instead of marking it
                ' Deleted. Its change state is therefore lost, and no delete can later be sent for
                ' it through a data adapter, unlike with row.Delete.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' XmlSerializer calls the method that the class's XmlSchemaProvider attribute
                ' names to learn the table's XML shape. The method builds a complex type that
                ' holds an inline schema followed by diffgram data, and it makes sure xs contains
                ' the DataSet schema that type refers to.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProBndBo = New DsProBndBo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' which is where an inline schema is written. Lax processing validates those
                ' elements only if their schema is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the diffgram namespace,
                ' since MaxOccurs stays at its default of 1. That element carries the row data and
                ' its change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet namespace and the table type name,
                ' so a reader of the schema can tell which typed table the XML belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetBndMstFundViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema of the whole DataSet is produced here, not just this table's, because
                ' the table's type is defined inside it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is only needed when xs already holds schemas for the same target
                ' namespace. Otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each existing schema in
                        ' the namespace is then serialized into s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Setting the length of s2 to zero discards the previous candidate's
                            ' bytes, so the length check that follows reflects only the current
                            ' schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for candidates that
                            ' cannot match. For example, an 800-byte candidate is never read byte
                            ' by byte against a 900-byte s1.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together, one byte per pass, and the loop
                                ' stops either at the end of s1 or on a pair of bytes that differ.
                                ' For two 10-byte streams that first differ at the fourth byte,
                                ' the loop exits with s1 at position 4.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and the method returns
                                ' without adding dsSchema, so xs does not receive a second copy of
                                ' that schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' memory streams are closed on every exit path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when xs had no schema for the namespace or when no
                ' candidate counted as a match. Either way the same complex type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetBndMstStockViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetBndMstStockViewRow)
            
            ''' <summary>
            ''' Each private column field backs the ...Column property of the same name and refers
            ''' to one column of this table. This table has qFundCode, FundName, MarketValueSC and
            ''' FundCurrency in place of the fund table's stock, sector, master ID and currency
            ''' columns.
            ''' </summary>
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnAvgCost As Global.System.Data.DataColumn
            
            Private columnAvgCostSC As Global.System.Data.DataColumn
            
            Private columnPrice As Global.System.Data.DataColumn
            
            Private columnUnGnL As Global.System.Data.DataColumn
            
            Private columnTTrade As Global.System.Data.DataColumn
            
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnValueYTM As Global.System.Data.DataColumn
            
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnTenor As Global.System.Data.DataColumn
            
            Private columnPVBP As Global.System.Data.DataColumn
            
            Private columnFundCurrency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table named sp_GetBndMstStockView. The name is set before the column
            ''' setup, and InitClass runs between BeginInit and EndInit so that all the column work
            ''' is handled as a single initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetBndMstStockView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table into a new typed table. It does
            ''' not add any columns itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' This requires table.DataSet to be non-null, because the comparison reads it
                ' directly. A table that belongs to no DataSet makes this line throw a
                ' NullReferenceException.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' Case sensitivity is copied only when the source table overrides its
                    ' DataSet's setting. When the settings are equal, the new table keeps
                    ' inheriting the value from whichever DataSet it later joins.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locales are compared by their culture names, so, for example, en-US on both
                ' the table and the DataSet counts as equal, and no explicit Locale is set.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule and is copied only when it differs from the
                ' DataSet's namespace. Prefix and MinimumCapacity, below, are copied
                ' unconditionally.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when a serialized table is rebuilt. The base constructor restores the columns
            ''' and rows from info, and this constructor then calls InitVars rather than InitClass,
            ''' so it adds no columns of its own on top of the restored ones.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return their fields as they are. They let callers index rows
            ''' or build expressions with the DataColumn objects, for example
            ''' row(table.PriceColumn), instead of with column name strings that could be
            ''' misspelled.
            ''' </summary>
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
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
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
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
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
            Public ReadOnly Property AvgCostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAvgCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AvgCostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAvgCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TTradeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTTrade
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
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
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
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TenorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTenor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PVBPColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPVBP
                End Get
            End Property
            
            ''' <summary>
            ''' FundCurrency takes the place of the fund table's StockCurrency column among this
            ''' table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Count is the size of Rows, which includes rows marked Deleted until AcceptChanges
            ''' removes them. The Browsable(False) attribute keeps it out of property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetBndMstStockViewRow
                Get
                    ' Casts the row at the given position to the typed row. An index outside 0
                    ' through Count minus 1, such as 3 in a three-row table, throws an exception
                    ' from Rows rather than returning Nothing.
                    Return CType(Me.Rows(index),sp_GetBndMstStockViewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of the RowChanging event. Subscribers are called through
            ''' sp_GetBndMstStockViewRowChangeEventHandler rather than the base
            ''' DataRowChangeEventHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBndMstStockViewRowChanging As sp_GetBndMstStockViewRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of the RowChanged event, handled through the same delegate type as
            ''' the Changing event above.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBndMstStockViewRowChanged As sp_GetBndMstStockViewRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of the RowDeleting event. The row is still readable while this
            ''' event fires.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBndMstStockViewRowDeleting As sp_GetBndMstStockViewRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
