' Part of the typed DataSet DsProCshFo, holding two nested tables that each keep their columns in
' fields for typed access. FoCshFundViewDataTable builds fourteen columns in InitClass, with
' qCshTrnID as a unique primary key so FindByqCshTrnID can look rows up. After cloning, InitVars
' binds those fields again by column name. It also raises the base DataTable's row events again as
' typed events. GetCshMstFundViewDataTable is set up by its constructors and exposes its columns,
' row count and rows through read-only properties. GetTypedTableSchema gives XML serialization a
' table type and adds the dataset schema to the caller's schema set only when no byte-identical
' schema with the same target namespace is already there.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProCshFo
        Inherits System.Data.DataSet
        
        Partial Public Class FoCshFundViewDataTable
            Inherits System.Data.TypedTableBase(Of FoCshFundViewRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged once the base DataTable has handled the change, carrying
            ''' the row cast to FoCshFundViewRow and the DataRowAction taken from the base event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshFundViewRowChanged As FoCshFundViewRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting, while the row is still readable and before ADO.NET marks
            ''' it deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshFundViewRowDeleting As FoCshFundViewRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base handling, so handlers see the row already in
            ''' its deleted state.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshFundViewRowDeleted As FoCshFundViewRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCshFundViewRow(ByVal row As FoCshFundViewRow)
                ' Rows.Add enforces the table's rules here. A duplicate qCshTrnID raises
                ' ConstraintException. Nothing in a non-null column raises NoNullAllowedException.
                ' A row that already belongs to a table is rejected.
                Me.Rows.Add(row)
            End Sub
            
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
                ' NewRow creates a detached row with this table's columns through
                ' NewRowFromBuilder, which is why the cast to FoCshFundViewRow holds.
                Dim rowFoCshFundViewRow As FoCshFundViewRow = CType(Me.NewRow,FoCshFundViewRow)
                ' ItemArray assigns values by position, so this array must follow the column order
                ' built in InitClass: qStockCode first, SectorName fourteenth. Reordering the
                ' parameters or the columns without the other would put values into the wrong
                ' columns.
                Dim columnValuesArray() As Object = New Object() {qStockCode, StockName, qAssetClass, qKLSESector, FaceValue, Cost, ExchgRateSF, MaturityDate, Rate, TradeDate, qCshTrnID, qIntSector, StockCurrency, SectorName}
                rowFoCshFundViewRow.ItemArray = columnValuesArray
                ' The row only joins the table here, so a constraint failure throws before
                ' anything is returned and leaves the table without the new row.
                Me.Rows.Add(rowFoCshFundViewRow)
                Return rowFoCshFundViewRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCshTrnID(ByVal qCshTrnID As String) As FoCshFundViewRow
                ' Rows.Find needs a primary key, which the UniqueConstraint in InitClass sets on
                ' qCshTrnID. When no row has the given ID, the result is Nothing rather than an
                ' exception, so callers must check for it.
                Return CType(Me.Rows.Find(New Object() {qCshTrnID}),FoCshFundViewRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into a new instance obtained from
                ' CreateInstance. The new instance's column fields are still empty, so InitVars
                ' must run or every typed column reference on the clone would be Nothing.
                Dim cln As FoCshFundViewDataTable = CType(MyBase.Clone,FoCshFundViewDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Returning the typed table here is what lets the base Clone and Copy produce a
                ' FoCshFundViewDataTable, so the CType in Clone succeeds.
                Return New FoCshFundViewDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by name in the existing Columns collection, and a name
                ' not found there gives Nothing. These strings therefore have to match the names
                ' used in InitClass exactly.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, and that order defines the positions
                ' AddFoCshFundViewRow relies on when it fills ItemArray.
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New System.Data.DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnqAssetClass = New System.Data.DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnqKLSESector = New System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnFaceValue = New System.Data.DataColumn("FaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFaceValue)
                Me.columnCost = New System.Data.DataColumn("Cost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCost)
                Me.columnExchgRateSF = New System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnMaturityDate = New System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnRate = New System.Data.DataColumn("Rate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate)
                Me.columnTradeDate = New System.Data.DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnqCshTrnID = New System.Data.DataColumn("qCshTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshTrnID)
                Me.columnqIntSector = New System.Data.DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnStockCurrency = New System.Data.DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnSectorName = New System.Data.DataColumn("SectorName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSectorName)
                ' The last argument, True, makes this constraint the table's primary key on
                ' qCshTrnID, which is what Rows.Find in FindByqCshTrnID uses.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqCshTrnID}, true))
                ' Only qStockCode, ExchgRateSF, MaturityDate, Rate, TradeDate and qCshTrnID refuse
                ' DBNull. The other columns may be left empty.
                Me.columnqStockCode.AllowDBNull = false
                ' MaxLength applies to string columns, and a longer value is rejected when it is
                ' assigned. For example, StockCurrency accepts a three-character code, but a
                ' four-character value fails.
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.MaxLength = 50
                Me.columnqAssetClass.MaxLength = 10
                ' FaceValue and Cost are read-only columns, so ADO.NET rejects edits to them on
                ' rows already in the table.
                Me.columnFaceValue.ReadOnly = true
                Me.columnCost.ReadOnly = true
                Me.columnExchgRateSF.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnRate.AllowDBNull = false
                Me.columnTradeDate.AllowDBNull = false
                Me.columnqCshTrnID.AllowDBNull = false
                ' Setting Unique repeats the rule already enforced by Constraint1, and the
                ' 19-character limit also caps the key length that FindByqCshTrnID can match.
                Me.columnqCshTrnID.Unique = true
                Me.columnqCshTrnID.MaxLength = 19
                Me.columnStockCurrency.MaxLength = 3
                Me.columnSectorName.MaxLength = 150
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoCshFundViewRow() As FoCshFundViewRow
                ' Returns a detached row that is not yet in Rows. The caller fills the non-null
                ' columns and then passes it to AddFoCshFundViewRow; until then Find and Count do
                ' not see it.
                Return CType(Me.NewRow,FoCshFundViewRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Called by the base NewRow and during loading so that every row this table
                ' creates is a FoCshFundViewRow.
                Return New FoCshFundViewRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base DataTable which row type to use when it builds typed row arrays,
                ' for example from Select.
                Return GetType(FoCshFundViewRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call runs first so the plain DataTable RowChanged handlers fire before
                ' the typed event. The Nothing test on the event's backing field skips creating
                ' the typed event args when nobody is listening.
                MyBase.OnRowChanged(e)
                If (Not (Me.FoCshFundViewRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoCshFundViewRowChanged(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Mirrors OnRowChanged for the changing phase. The base RowChanging handlers run
                ' before the typed FoCshFundViewRowChanging event, which gets the same row and
                ' action.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoCshFundViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoCshFundViewRowChanging(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Same order as the other handlers: base event first, then the typed deleted event
                ' if it has subscribers.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoCshFundViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoCshFundViewRowDeleted(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The typed deleting event fires after the base RowDeleting handlers, while the
                ' row is still readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoCshFundViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoCshFundViewRowDeleting(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCshFundViewRow(ByVal row As FoCshFundViewRow)
                ' Rows.Remove takes the row out of the table entirely instead of leaving it in the
                ' Deleted state, so no pending deletion is left for later change tracking, unlike
                ' row.Delete.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XML serialization uses for this table. Its content
                ' is an open sequence, and two fixed attributes name the dataset namespace and the
                ' table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and its serializable
                ' schema; none of its data is used.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts any number of elements, zero included, from the XML
                ' Schema namespace, with lax validation, leaving room for inline schema content.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard needs at least one element from the DataSet diffgram
                ' namespace, which is where the table's rows travel.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed attribute value means the serialized form must carry exactly this
                ' dataset namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoCshFundViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is only compared when the schema set already holds schemas
                ' for its target namespace; otherwise it goes straight to xs.Add below.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1, and each candidate in the
                        ' same target namespace is written into s2 for a byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so bytes from an
                            ' earlier, longer schema cannot affect this comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths are never treated as equal. For
                            ' example, a 480-byte candidate against a 500-byte dataset schema is
                            ' skipped without reading a single byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both ReadByte calls advance their stream, so the loop moves
                                ' through the two copies in step and stops at the end of s1 or at
                                ' the first pair that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken to mean a match, and the type is
                                ' returned without adding the schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no existing schema matched byte for byte, or when the namespace was
                ' absent, so the dataset schema is registered here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class GetCshMstFundViewDataTable
            Inherits System.Data.TypedTableBase(Of GetCshMstFundViewRow)
            
            ''' <summary>
            ''' Sets the table name before initialization, then wraps the column setup between
            ''' BeginInit and EndInit so it is applied as one initialization step.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two CultureInfo objects for the
                ' same culture count as equal and nothing is copied.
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
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns a cached field rather than searching Columns by name,
            ''' so it is Nothing until the fields have been bound.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the UnitFaceValue column field, bound in the same way as the other column
            ''' properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FreezeUnitColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFreezeUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the UnGnL column field under that name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnGnLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnGnL
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the TTrade column field under that name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TTradeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTTrade
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the qMasterID column field, bound in the same way as the other column
            ''' properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SectorNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSectorName
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this property from designer property grids. The value always
            ''' equals Rows.Count, including rows that are in the Deleted state.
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As GetCshMstFundViewRow
                Get
                    ' Valid indexes run from 0 to Count - 1. With three rows, index 3 makes Rows
                    ' throw IndexOutOfRangeException. The cast yields the typed row without a
                    ' lookup by key.
                    Return CType(Me.Rows(index),GetCshMstFundViewRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
