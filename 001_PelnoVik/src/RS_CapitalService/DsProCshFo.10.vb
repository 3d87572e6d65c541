' Defines two strongly typed tables nested in the DsProCshFo dataset: FoCshFundViewDataTable,
' keyed on qCshTrnID, and GetCshMstFundViewDataTable, which exposes its columns and rows through
' typed accessors. Each table keeps a private DataColumn field per column. InitClass creates the
' columns and fills those fields when a table is built. InitVars rebinds the fields by column name
' when the base class has produced the columns itself, as after Clone or deserialization. Row
' change overrides run the base handling first and then raise typed events, and
' GetTypedTableSchema supplies the XML schema type used when a table is serialized.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CapitalService
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class FoCshFundViewDataTable
            Inherits TypedTableBase(Of FoCshFundViewRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base handling, carrying the changed row already
            ''' cast to FoCshFundViewRow together with the action taken from the base event
            ''' arguments.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshFundViewRowChanged As FoCshFundViewRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still
            ''' read the row's current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshFundViewRowDeleting As FoCshFundViewRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, when the row is already marked deleted, so reading its
            ''' current values through the normal accessors throws a
            ''' DeletedRowInaccessibleException.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshFundViewRowDeleted As FoCshFundViewRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built beforehand, normally with NewFoCshFundViewRow, so the caller can
            ''' set fields one at a time first. Rows.Add throws if the row already belongs to a
            ''' table or if its qCshTrnID repeats a key already present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCshFundViewRow(ByVal row As FoCshFundViewRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. The parameters are placed by position, so their
            ''' order must stay the same as the column order created in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoCshFundViewRow( _
                        ByVal qStockCode As String,  _
                        ByVal StockName As String,  _
                        ByVal qAssetClass As String,  _
                        ByVal qKLSESector As Short,  _
                        ByVal FaceValue As Decimal,  _
                        ByVal Cost As Decimal,  _
                        ByVal ExchgRateSF As Double,  _
                        ByVal MaturityDate As Date,  _
                        ByVal Rate As Double,  _
                        ByVal TradeDate As Date,  _
                        ByVal qCshTrnID As String,  _
                        ByVal qIntSector As Short,  _
                        ByVal StockCurrency As String,  _
                        ByVal SectorName As String) As FoCshFundViewRow
                ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
                ' succeeds.
                Dim rowFoCshFundViewRow As FoCshFundViewRow = CType(Me.NewRow,FoCshFundViewRow)
                ' The array order is the column order: element 0 lands in qStockCode, element 10
                ' in qCshTrnID and element 13 in SectorName. Adding, removing or reordering a
                ' column means changing this array and the parameter list together.
                Dim columnValuesArray() As Object = New Object() {qStockCode, StockName, qAssetClass, qKLSESector, FaceValue, Cost, ExchgRateSF, MaturityDate, Rate, TradeDate, qCshTrnID, qIntSector, StockCurrency, SectorName}
                ' Assigning ItemArray writes all fourteen columns at once on the still detached
                ' row. A value that cannot be converted to its column's type throws here, before
                ' the row reaches the table.
                rowFoCshFundViewRow.ItemArray = columnValuesArray
                ' This is where the table's rules take effect: a null in a column that refuses
                ' DBNull, or a qCshTrnID equal to one already in the table, makes the add throw,
                ' and the row is not kept.
                Me.Rows.Add(rowFoCshFundViewRow)
                Return rowFoCshFundViewRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key that Constraint1 sets on qCshTrnID. It returns
            ''' Nothing when no row has that key, because Rows.Find returns Nothing and the cast
            ''' passes it through.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCshTrnID(ByVal qCshTrnID As String) As FoCshFundViewRow
                Return CType(Me.Rows.Find(New Object() {qCshTrnID}),FoCshFundViewRow)
            End Function
            
            ''' <summary>
            ''' DataTable.Clone copies the schema but not the rows. InitVars then rebinds the column
            ''' fields by name to the columns of the copy, so the clone's typed accessors refer to
            ''' its own columns and not to the original's.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As FoCshFundViewDataTable = CType(MyBase.Clone,FoCshFundViewDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a fresh table of the same type, as in
            ''' Clone, so the copy is a FoCshFundViewDataTable and not a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New FoCshFundViewDataTable()
            End Function
            
            ''' <summary>
            ''' Finds each column by name in the existing Columns collection. The lookup returns
            ''' Nothing for an unknown name, so a name that differs from the one used in InitClass
            ''' leaves the field empty, and typed access through it then fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnqKLSESector = MyBase.Columns("qKLSESector")
                Me.columnFaceValue = MyBase.Columns("FaceValue")
                Me.columnCost = MyBase.Columns("Cost")
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnRate = MyBase.Columns("Rate")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnqCshTrnID = MyBase.Columns("qCshTrnID")
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnSectorName = MyBase.Columns("SectorName")
            End Sub
            
            ''' <summary>
            ''' Creates the fourteen columns in the fixed order that the value array in
            ''' AddFoCshFundViewRow depends on, then adds the key constraint and the per-column
            ''' rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column uses MappingType.Element, so it is written as a child element rather
                ' than an attribute in XML output.
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnqKLSESector = New DataColumn("qKLSESector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnFaceValue = New DataColumn("FaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFaceValue)
                Me.columnCost = New DataColumn("Cost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCost)
                Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnRate = New DataColumn("Rate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnqCshTrnID = New DataColumn("qCshTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshTrnID)
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnSectorName = New DataColumn("SectorName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSectorName)
                ' Constraint1 makes qCshTrnID unique and, through the final True, the table's
                ' primary key, which Rows.Find in FindByqCshTrnID requires.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqCshTrnID}, true))
                ' qStockCode, ExchgRateSF, MaturityDate, Rate, TradeDate and qCshTrnID refuse
                ' DBNull. The other columns may be left empty.
                Me.columnqStockCode.AllowDBNull = false
                ' MaxLength applies to the string columns, and a longer value is rejected rather
                ' than cut; for example, a four-character StockCurrency fails against its limit of
                ' 3.
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.MaxLength = 200
                Me.columnqAssetClass.MaxLength = 10
                ' FaceValue and Cost are read-only, so changing either on a row already in the
                ' table throws a ReadOnlyException. Their values have to be given when the row is
                ' created.
                Me.columnFaceValue.ReadOnly = true
                Me.columnCost.ReadOnly = true
                Me.columnExchgRateSF.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnRate.AllowDBNull = false
                Me.columnTradeDate.AllowDBNull = false
                Me.columnqCshTrnID.AllowDBNull = false
                Me.columnqCshTrnID.Unique = true
                ' qCshTrnID holds at most 19 characters, so a key must fit that limit before it
                ' can be stored and later found with FindByqCshTrnID.
                Me.columnqCshTrnID.MaxLength = 19
                Me.columnStockCurrency.MaxLength = 3
                Me.columnSectorName.MaxLength = 150
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row holding DBNull in every column, since none has a
            ''' default. It joins the table only when passed to AddFoCshFundViewRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoCshFundViewRow() As FoCshFundViewRow
                Return CType(Me.NewRow,FoCshFundViewRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow. Returning the typed row here is what makes the casts to
            ''' FoCshFundViewRow elsewhere in the table succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FoCshFundViewRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, for example when it builds typed
            ''' arrays of rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FoCshFundViewRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first, so the ordinary RowChanged event fires, and then raises the
            ''' typed event only when a handler is attached. This avoids building the wrapper
            ''' argument when nobody listens.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' FoCshFundViewRowChangedEvent is the hidden delegate field that Visual Basic
                ' creates for the event, and testing it against Nothing checks whether any handler
                ' is attached.
                If (Not (Me.FoCshFundViewRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoCshFundViewRowChanged(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Uses the same pattern for the changing stage, which runs before the change is
            ''' committed. A handler that throws therefore stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FoCshFundViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoCshFundViewRowChanging(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Uses the same pattern after a row has been marked deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoCshFundViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoCshFundViewRowDeleted(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Uses the same pattern before a deletion takes effect, while the row still holds its
            ''' values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoCshFundViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoCshFundViewRowDeleting(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out at once, as Delete followed by AcceptChanges would, so
            ''' no Deleted row state is left behind. Calling the row's Delete method instead keeps
            ''' the removal as a pending change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCshFundViewRow(ByVal row As FoCshFundViewRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XmlSchemaProvider method named on the table classes. It returns a
            ''' complex type made of a lax sequence and two fixed attributes, and it adds the
            ''' dataset's schema to xs unless a byte-identical one is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset supplies the namespace for the fixed attribute and the
                ' schema that is compared and added below.
                Dim ds As DsProCshFo = New DsProCshFo()
                ' The first particle allows zero or more elements from the XML Schema namespace,
                ' validated laxly.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the value XmlSchemaAny uses to mean unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second particle requires at least one element from the diffgram namespace;
                ' MaxOccurs is left at its default of 1.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes let a reader match serialized data to this dataset's
                ' namespace and to the FoCshFundViewDataTable type by name.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoCshFundViewDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence becomes the content of the complex type, after the attributes are
                ' in place.
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for this target namespace, the code looks for one
                ' that is byte-for-byte the same as the dataset's schema before deciding whether
                ' to add it.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset's schema is written once to s1. Each candidate is then
                        ' written to s2, after SetLength(0) has cleared the previous candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first, since output of a different size
                            ' cannot match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams one byte at a time while they agree. For
                                ' example, with two 500-byte schemas that differ at the 40th byte,
                                ' the loop stops with s1.Position at 40, short of 500, and the
                                ' next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the same
                                ' schema is already in xs and nothing is added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every exit, including the early Return inside
                        ' the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, or when xs held nothing for this
                ' namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class GetCshMstFundViewDataTable
            Inherits TypedTableBase(Of GetCshMstFundViewRow)
            
            ''' <summary>
            ''' Each of these twenty fields holds one of the table's columns and is returned by the
            ''' matching Column property. They stay Nothing until the table's schema setup assigns
            ''' them.
            ''' </summary>
            Private columnqStockCode As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnFreezeUnit As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnqKLSESector As DataColumn
            
            Private columnPrice As DataColumn
            
            Private columnUnGnL As DataColumn
            
            Private columnTTrade As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnqAssetClass As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqIntSector As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnSectorName As DataColumn
            
            ''' <summary>
            ''' Names the table GetCshMstFundView and builds its columns between BeginInit and
            ''' EndInit, so the schema setup is applied as one batch.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "GetCshMstFundView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table. CaseSensitive, Locale and Namespace
            ''' are copied only where that table overrides its dataset, so otherwise this table
            ''' keeps inheriting them. The table passed in must belong to a DataSet, because
            ''' table.DataSet is read without a check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two CultureInfo objects for the
                ' same culture count as equal.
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
            ''' Used when the table is deserialized. The base constructor restores the columns from
            ''' info, and InitVars then binds the column fields to them by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The Column properties return the stored fields directly, which gives access to a
            ''' column without a lookup by name; each returns Nothing until the schema has been set
            ''' up.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FreezeUnitColumn() As DataColumn
                Get
                    Return Me.columnFreezeUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnGnLColumn() As DataColumn
                Get
                    Return Me.columnUnGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TTradeColumn() As DataColumn
                Get
                    Return Me.columnTTrade
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SectorNameColumn() As DataColumn
                Get
                    Return Me.columnSectorName
                End Get
            End Property
            
            ''' <summary>
            ''' Gives the same value as Rows.Count and is hidden from designer property grids by
            ''' Browsable(false). Rows marked deleted but not yet accepted are still counted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows by position. An index outside 0 to Count minus 1 throws an
            ''' IndexOutOfRangeException, and the cast expects each row to be a
            ''' GetCshMstFundViewRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As GetCshMstFundViewRow
                Get
                    Return CType(Me.Rows(index),GetCshMstFundViewRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
