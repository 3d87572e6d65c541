' Defines two strongly typed DataTable classes nested in the DsProCshFo DataSet, each exposing its
' columns as typed fields and its rows as typed row objects. FoCshFundViewDataTable builds a
' fourteen-column schema keyed on qCshTrnID in InitClass and adds rows from a value array. It
' finds rows by that key and relays the base row events as typed events. It also supplies the XML
' schema type used when the table is serialized on its own. Clone and deserialization go through
' InitVars, which rebinds the column fields by name, so every column name used there must match
' InitClass. GetCshMstFundViewDataTable holds twenty column fields set during construction, with
' read-only accessors, a row count and an indexer.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace RS_SysaVel
    
    Partial Public Class DsProCshFo
        Inherits System.Data.DataSet
        
        Partial Public Class FoCshFundViewDataTable
            Inherits System.Data.TypedTableBase(Of FoCshFundViewRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base class has run its own RowChanged handlers,
            ''' with the typed row and the DataRowAction of the change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshFundViewRowChanged As FoCshFundViewRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the row is marked deleted, so handlers can still
            ''' read the row's current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshFundViewRowDeleting As FoCshFundViewRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is in the Deleted state, so handlers can reach
            ''' only its original values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshFundViewRowDeleted As FoCshFundViewRowChangeEventHandler
            
            '''<summary>
            '''Adds a FoCshFundViewRow row to the FoCshFundViewDataTable.
            '''</summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCshFundViewRow(ByVal row As FoCshFundViewRow)
                ' Rows.Add throws if the row already belongs to a table. When constraints are
                ' enforced, a second row with an existing qCshTrnID raises a ConstraintException
                ' from the unique key set up in InitClass.
                Me.Rows.Add(row)
            End Sub
            
            '''<summary>
            '''Adds a row to the FoCshFundViewDataTable.
            '''</summary>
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
                ' NewRow goes through NewRowFromBuilder, so the cast to FoCshFundViewRow always
                ' succeeds. The row stays detached until Rows.Add below.
                Dim rowFoCshFundViewRow As FoCshFundViewRow = CType(Me.NewRow,FoCshFundViewRow)
                ' Positions must match the column order in InitClass: fourteen values, where index
                ' 10 is qCshTrnID and index 13 is SectorName. Swapping two arguments of different
                ' types fails on conversion, while two strings would be silently stored in each
                ' other's column.
                Dim columnValuesArray() As Object = New Object() {qStockCode, StockName, qAssetClass, qKLSESector, FaceValue, Cost, ExchgRateSF, MaturityDate, Rate, TradeDate, qCshTrnID, qIntSector, StockCurrency, SectorName}
                ' ItemArray sets every column in one step; an element passed as Nothing leaves
                ' that column at its default value instead of setting it.
                rowFoCshFundViewRow.ItemArray = columnValuesArray
                ' Adding runs the null, length and unique checks and fires RowChanging and
                ' RowChanged with the Add action, which reach the typed events through the
                ' overrides below.
                Me.Rows.Add(rowFoCshFundViewRow)
                Return rowFoCshFundViewRow
            End Function
            
            ''' <summary>
            ''' Rows.Find looks up the primary key, which is qCshTrnID because Constraint1 is
            ''' created as a primary key in InitClass. An unmatched id returns Nothing, and casting
            ''' Nothing gives Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCshTrnID(ByVal qCshTrnID As String) As FoCshFundViewRow
                Return CType(Me.Rows.Find(New Object() {qCshTrnID}),FoCshFundViewRow)
            End Function
            
            ''' <summary>
            ''' Base Clone copies the schema but not the data, building the copy through
            ''' CreateInstance. InitVars then points the copy's column fields at its own columns;
            ''' without it they would not refer to the clone's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As FoCshFundViewDataTable = CType(MyBase.Clone,FoCshFundViewDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Base Clone and Copy use this to create the new table, so the cast in Clone yields a
            ''' FoCshFundViewDataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New FoCshFundViewDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name in the existing collection instead of creating it. A
            ''' name missing from the schema leaves its field Nothing, because the name indexer
            ''' returns Nothing for unknown names.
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
            ''' Column order here defines ItemArray positions in AddFoCshFundViewRow. Changing order
            ''' or count here means changing that array and InitVars to match.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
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
                ' The final argument True makes this unique constraint the table's PrimaryKey,
                ' which FindByqCshTrnID depends on; a duplicate qCshTrnID is rejected when
                ' constraints are enforced.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqCshTrnID}, true))
                ' Non-null columns are qStockCode, ExchgRateSF, MaturityDate, Rate, TradeDate and
                ' qCshTrnID. MaxLength caps string lengths: a 51-character qStockCode, a
                ' 20-character qCshTrnID or a 4-character StockCurrency is rejected with an
                ' exception.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.MaxLength = 200
                Me.columnqAssetClass.MaxLength = 10
                ' FaceValue and Cost are read-only, so assigning either on a row already in the
                ' table raises a ReadOnlyException.
                Me.columnFaceValue.ReadOnly = true
                Me.columnCost.ReadOnly = true
                Me.columnExchgRateSF.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnRate.AllowDBNull = false
                Me.columnTradeDate.AllowDBNull = false
                Me.columnqCshTrnID.AllowDBNull = false
                ' Keeps the column's Unique flag consistent with Constraint1 above.
                Me.columnqCshTrnID.Unique = true
                Me.columnqCshTrnID.MaxLength = 19
                Me.columnStockCurrency.MaxLength = 3
                Me.columnSectorName.MaxLength = 150
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with column defaults. The caller must fill the non-null
            ''' columns before adding it, or the add fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoCshFundViewRow() As FoCshFundViewRow
                Return CType(Me.NewRow,FoCshFundViewRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this for every row it creates, including rows made while loading
            ''' data, so each row in this table is a FoCshFundViewRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New FoCshFundViewRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table holds, so arrays of rows it creates
            ''' are typed correctly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FoCshFundViewRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first so ordinary RowChanged handlers run before the typed
            ''' event. The null check skips building the typed event arguments when nothing is
            ''' subscribed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.FoCshFundViewRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoCshFundViewRowChanged(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is committed; an exception thrown by a handler propagates out
            ''' and stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FoCshFundViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoCshFundViewRowChanging(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row passed on is already in the Deleted state, so only its original values are
            ''' readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoCshFundViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoCshFundViewRowDeleted(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked deleted; a handler that throws stops the delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoCshFundViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoCshFundViewRowDeleting(Me, New FoCshFundViewRowChangeEvent(CType(e.Row,FoCshFundViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove drops the row from the collection entirely instead of marking it
            ''' Deleted. No pending delete remains for a later update to send to a data source.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCshFundViewRow(ByVal row As FoCshFundViewRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type describing this table when serialized alone. It holds a
            ''' sequence of an optional inline schema and a required diffgram, plus fixed attributes
            ''' naming the dataset namespace and table type. As a side effect it adds the dataset
            ''' schema to xs unless an identical one is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Lets zero or more elements from the XML Schema namespace, such as an inline
                ' schema, precede the data. Lax processing validates them only where a definition
                ' is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' MinOccurs 1 requires at least one diffgram element after the optional schema.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoCshFundViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The set may already hold schemas for this namespace. Each is compared byte for
                ' byte with ours so an identical copy is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Our schema is serialized once into s1; each candidate is written into s2
                        ' in turn.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from a longer earlier
                            ' candidate from affecting the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter. Only same-length schemas are
                            ' compared byte by byte, with both streams rewound to the start.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end of s1. For two
                                ' identical 500-byte schemas, Position reaches 500, which equals
                                ' Length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a complete match returns early, leaving xs unchanged; a
                                ' mismatch moves on to the next schema in that namespace.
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
                ' Reached when the namespace is absent or none of its schemas matched byte for
                ' byte, so the schema is added even if a different schema for the same namespace
                ' exists.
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
            ''' Column fields returned by the column properties below; they are set during
            ''' construction, and each property returns whatever its field holds at that moment.
            ''' </summary>
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnStockName As System.Data.DataColumn
            
            Private columnUnitFaceValue As System.Data.DataColumn
            
            Private columnFreezeUnit As System.Data.DataColumn
            
            Private columnMarketValueFC As System.Data.DataColumn
            
            Private columnCostFC As System.Data.DataColumn
            
            Private columnCostSC As System.Data.DataColumn
            
            Private columnqKLSESector As System.Data.DataColumn
            
            Private columnPrice As System.Data.DataColumn
            
            Private columnUnGnL As System.Data.DataColumn
            
            Private columnTTrade As System.Data.DataColumn
            
            Private columnAccruedInterest As System.Data.DataColumn
            
            Private columnqAssetClass As System.Data.DataColumn
            
            Private columnPurchaseDate As System.Data.DataColumn
            
            Private columnPurchaseYTM As System.Data.DataColumn
            
            Private columnMaturityDate As System.Data.DataColumn
            
            Private columnqMasterID As System.Data.DataColumn
            
            Private columnqIntSector As System.Data.DataColumn
            
            Private columnStockCurrency As System.Data.DataColumn
            
            Private columnSectorName As System.Data.DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass builds the columns. BeginInit and EndInit
            ''' bracket that setup as a single initialization.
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
            ''' Copies table-level settings from another table, not its columns. The table must
            ''' belong to a DataSet, since its DataSet is read without a check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source overrides
                ' its dataset's value. A setting the source inherits from its dataset stays
                ' inherited here instead of being fixed.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names via ToString, so two equal cultures
                ' count as the same.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no dataset-level value to inherit, so they are
                ' copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores schema and rows from the serialized data; InitVars
            ''' then binds the column fields to those restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These column properties return the bound DataColumn objects, for use in expressions,
            ''' sorting or binding without repeating column names as strings.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnGnLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnGnL
                End Get
            End Property
            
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
            ''' Same as Rows.Count, including rows marked Deleted but not yet accepted.
            ''' Browsable(False) hides it from property grids.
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
            ''' Casts the base row to the typed row. An index below zero or not below Count makes
            ''' Rows throw an IndexOutOfRangeException.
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
