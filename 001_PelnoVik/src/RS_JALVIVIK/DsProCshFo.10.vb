' Defines two strongly typed tables nested in the DsProCshFo DataSet, each holding one view of
' cash fund data as fixed, typed columns. FoCshFundViewDataTable builds its fourteen columns in
' InitClass, takes rows either ready-made or as values in that column order, finds rows by the
' qCshTrnID key, and passes the base row events on as typed events. It also supplies an XML schema
' type for serialization and adds the DataSet schema to a schema set only when an identical copy
' is not already there. GetCshMstFundViewDataTable keeps twenty column fields, exposes them
' through read-only properties, and can be built new, copied from another table's settings, or
' restored from serialized data. In both classes the column fields must be rebound by name through
' InitVars whenever columns come from elsewhere, as after cloning or deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_JALVIVIK
Partial Public Class DsProCshFo
    Inherits DataSet
    
    Partial Public Class FoCshFundViewDataTable
        Inherits TypedTableBase(Of FoCshFundViewRow)
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base handling, so subscribers see the row once the
        ''' change is in the table, with the row already cast to FoCshFundViewRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoCshFundViewRowChanged As FoCshFundViewRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting, before the row leaves the table, so handlers can still read
        ''' its values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoCshFundViewRowDeleting As FoCshFundViewRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, after the base class has finished deleting the row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoCshFundViewRowDeleted As FoCshFundViewRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was made by this table, normally through NewFoCshFundViewRow. Rows.Add
        ''' enforces the key and non-null rules set in InitClass, so a row with a missing or
        ''' duplicate qCshTrnID is rejected and not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoCshFundViewRow(ByVal row As FoCshFundViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFoCshFundViewRow(ByVal qStockCode As String, ByVal StockName As String, ByVal qAssetClass As String, ByVal qKLSESector As Short, ByVal FaceValue As Decimal, ByVal Cost As Decimal, ByVal ExchgRateSF As Double, ByVal MaturityDate As Date, ByVal Rate As Double, ByVal TradeDate As Date, ByVal qCshTrnID As String, ByVal qIntSector As Short, ByVal StockCurrency As String, ByVal SectorName As String) As FoCshFundViewRow
            ' NewRow goes through NewRowFromBuilder, so the cast to FoCshFundViewRow always
            ' succeeds for rows made by this table.
            Dim rowFoCshFundViewRow As FoCshFundViewRow = CType(Me.NewRow,FoCshFundViewRow)
            ' The fourteen values must follow the column order created in InitClass; swapping two
            ' arguments of the same type, such as MaturityDate and TradeDate, puts each value in
            ' the wrong column without raising any error.
            Dim columnValuesArray() As Object = New Object() {qStockCode, StockName, qAssetClass, qKLSESector, FaceValue, Cost, ExchgRateSF, MaturityDate, Rate, TradeDate, qCshTrnID, qIntSector, StockCurrency, SectorName}
            ' ItemArray is set while the row is still detached because FaceValue and Cost are
            ' read-only columns and can only be given values before the row joins the table.
            rowFoCshFundViewRow.ItemArray = columnValuesArray
            ' Constraints are checked here: a duplicate qCshTrnID raises a ConstraintException,
            ' and a null value in a column marked AllowDBNull false raises an error, leaving the
            ' table unchanged.
            Me.Rows.Add(rowFoCshFundViewRow)
            Return rowFoCshFundViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqCshTrnID(ByVal qCshTrnID As String) As FoCshFundViewRow
            ' Rows.Find searches the primary key that InitClass sets on qCshTrnID and returns
            ' Nothing when no row matches. For example, FindByqCshTrnID("A1") on a table whose
            ' keys are "A2" and "A3" returns Nothing, so callers must check for it before using
            ' the result.
            Return CType(Me.Rows.Find(New Object() {qCshTrnID}),FoCshFundViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema into a new instance made by CreateInstance, but that
            ' instance's column fields are still unset, so InitVars binds them to the copied
            ' columns by name.
            Dim cln As FoCshFundViewDataTable = CType(MyBase.Clone,FoCshFundViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base Clone and copy logic call this to get the typed class instead of a plain
            ' DataTable.
            Return New FoCshFundViewDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are created in the same order as the values array in AddFoCshFundViewRow;
            ' adding, removing or reordering a column here needs the same change there and in
            ' InitVars.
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
            ' The third argument makes qCshTrnID the primary key, which Rows.Find in
            ' FindByqCshTrnID depends on; without it Find would throw because the table would have
            ' no key.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqCshTrnID}, true))
            ' qStockCode must have a value and holds at most fifty characters; longer strings are
            ' refused when they are assigned to a row.
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnStockName.MaxLength = 200
            Me.columnqAssetClass.MaxLength = 10
            ' FaceValue and Cost are read-only once a row is in the table; changing them
            ' afterwards raises a ReadOnlyException, so their values have to be given before the
            ' row is added.
            Me.columnFaceValue.ReadOnly = true
            Me.columnCost.ReadOnly = true
            ' ExchgRateSF, MaturityDate, Rate and TradeDate reject null values, so every added row
            ' must supply them.
            Me.columnExchgRateSF.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnRate.AllowDBNull = false
            Me.columnTradeDate.AllowDBNull = false
            ' qCshTrnID is both non-null and unique, matching its role as the primary key used for
            ' lookups.
            Me.columnqCshTrnID.AllowDBNull = false
            Me.columnqCshTrnID.Unique = true
            ' qCshTrnID holds at most nineteen characters and StockCurrency at most three; a
            ' longer value raises an error when assigned rather than being cut short.
            Me.columnqCshTrnID.MaxLength = 19
            Me.columnStockCurrency.MaxLength = 3
            Me.columnSectorName.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoCshFundViewRow() As FoCshFundViewRow
            ' Returns a detached row with this table's schema; it is not in the table until it is
            ' passed to AddFoCshFundViewRow.
            Return CType(Me.NewRow,FoCshFundViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this, so every row the table creates is a FoCshFundViewRow,
            ' which is what makes the casts in the event handlers and the add methods valid.
            Return New FoCshFundViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type this table holds, so typed row arrays it builds
            ' use FoCshFundViewRow.
            Return GetType(FoCshFundViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handling runs first, so the untyped RowChanged event fires before the typed
            ' one.
            MyBase.OnRowChanged(e)
            ' The check reads the event's hidden delegate field and skips building event arguments
            ' when nobody has subscribed.
            If (Not (Me.FoCshFundViewRowChangedEvent) Is Nothing) Then
                RaiseEvent FoCshFundViewRowChanged(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' The base handling runs first, so the untyped RowChanging handlers run before the
            ' typed FoCshFundViewRowChanging handlers.
            MyBase.OnRowChanging(e)
            If (Not (Me.FoCshFundViewRowChangingEvent) Is Nothing) Then
                RaiseEvent FoCshFundViewRowChanging(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged: base event first, then the typed event only when it
            ' has subscribers.
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoCshFundViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoCshFundViewRowDeleted(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Called before the row is removed, so the typed handlers can still read the row being
            ' deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoCshFundViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoCshFundViewRowDeleting(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoCshFundViewRow(ByVal row As FoCshFundViewRow)
            ' Rows.Remove takes the row out at once rather than marking it Deleted, so no deleted
            ' row state is left for later change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProCshFo = New DsProCshFo()
            ' The first wildcard allows from zero up to any number of elements from the XML Schema
            ' namespace, and contents are checked only where a definition is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, the
            ' format in which the table's rows and changes are written.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName attributes tell a reader which DataSet
            ' namespace and which typed table the serialized data belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoCshFundViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is built from a fresh DsProCshFo, so each call makes a new copy
            ' to compare with any already held in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already has schemas for the target namespace, each one is written out and
            ' compared byte for byte with this schema, so an identical one is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the serialized DataSet schema once; s2 is reused for each candidate
                    ' schema.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write keeps bytes from an earlier, longer
                        ' candidate from affecting the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are checked first as a cheap filter; only schemas with the
                        ' same byte count are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the end of s1 or at the
                            ' first byte that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Returning here leaves xs unchanged, since a matching schema is
                            ' already present.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or none of them matched, so the
            ' DataSet schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GetCshMstFundViewDataTable
        Inherits TypedTableBase(Of GetCshMstFundViewRow)
        
        ''' <summary>
        ''' Column fields are filled by InitClass for a new table or by InitVars after
        ''' deserialization; the read-only properties below only return them and never create them.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass; BeginInit and EndInit wrap the column setup
            ' so it is completed as one step.
            Me.TableName = "GetCshMstFundView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ' DataSet's, so otherwise the new table takes them from whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two locale objects for the same
            ' culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores columns and rows from the serialized data, and
            ' InitVars then binds the column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                ' The column properties give callers DataColumn objects for expressions, sorting,
                ' filtering and binding without looking columns up by string name.
                Return Me.columnqStockCode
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
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FreezeUnitColumn() As DataColumn
            Get
                Return Me.columnFreezeUnit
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
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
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
        Public ReadOnly Property qKLSESectorColumn() As DataColumn
            Get
                Return Me.columnqKLSESector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnGnLColumn() As DataColumn
            Get
                Return Me.columnUnGnL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TTradeColumn() As DataColumn
            Get
                Return Me.columnTTrade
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
        Public ReadOnly Property qAssetClassColumn() As DataColumn
            Get
                Return Me.columnqAssetClass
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
        Public ReadOnly Property PurchaseYTMColumn() As DataColumn
            Get
                Return Me.columnPurchaseYTM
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
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As DataColumn
            Get
                Return Me.columnqIntSector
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
        Public ReadOnly Property SectorNameColumn() As DataColumn
            Get
                Return Me.columnSectorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted, so it
                ' can be larger than the number of rows callers see as current.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetCshMstFundViewRow
            Get
                ' Index is zero-based; an index below zero or at or past Count raises an
                ' IndexOutOfRangeException.
                Return CType(Me.Rows(index),GetCshMstFundViewRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
