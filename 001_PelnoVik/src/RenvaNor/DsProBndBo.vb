' Defines a typed DataSet with two nested tables. One table holds bond rows (identifiers, a stock
' code, face value, purchase and maturity dates, frozen units, market price and value). The other
' holds listing rows (an event and counterparty code, a settlement currency, a rate, an amount and
' a maturity date). Each table builds its columns and constraints once in InitClass. InitVars
' rebinds the typed column fields after cloning or deserialization, so InitClass must run before
' rows are added. Row events are forwarded as typed events, and the schema provider adds the
' DataSet schema to a schema set only when no identical copy is already there.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RenvaNor
Partial Public Class DsProBndBo
    Inherits DataSet
    
    Partial Public Class ReverseRepoBondDataDataTable
        Inherits TypedTableBase(Of ReverseRepoBondDataRow)
        
        
        
        
        
        ''' <summary>
        ''' Adds a row that already exists. The row must come from this table's NewRow or
        ''' NewReverseRepoBondDataRow; a row owned by another table is rejected by Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddReverseRepoBondDataRow(ByVal row As ReverseRepoBondDataRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a typed row and fills it positionally, then adds it. The array order must match
        ''' the column order set in InitClass: qMasterID, qStockCode, UnitFaceValue, PurchaseDate,
        ''' MaturityDate, sendFreezeUnit, MarketPrice, MarketValueSC. Reordering either side puts
        ''' values in the wrong columns or causes type conversion failures.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddReverseRepoBondDataRow(ByVal qMasterID As String, ByVal qStockCode As String, ByVal UnitFaceValue As Decimal, ByVal PurchaseDate As Date, ByVal MaturityDate As Date, ByVal sendFreezeUnit As Decimal, ByVal MarketPrice As Double, ByVal MarketValueSC As Decimal) As ReverseRepoBondDataRow
            ' NewRow goes through NewRowFromBuilder, so the cast to ReverseRepoBondDataRow always
            ' succeeds here.
            Dim rowReverseRepoBondDataRow As ReverseRepoBondDataRow = CType(Me.NewRow,ReverseRepoBondDataRow)
            Dim columnValuesArray() As Object = New Object() {qMasterID, qStockCode, UnitFaceValue, PurchaseDate, MaturityDate, sendFreezeUnit, MarketPrice, MarketValueSC}
            rowReverseRepoBondDataRow.ItemArray = columnValuesArray
            ' Column constraints such as MaxLength are enforced on the row. For example, a
            ' qMasterID of 101 characters is rejected because its limit is 100.
            Me.Rows.Add(rowReverseRepoBondDataRow)
            Return rowReverseRepoBondDataRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance made by CreateInstance. InitVars then
        ''' points the typed column fields at the clone's own columns. Without that step, the fields
        ''' would refer to the original table's columns or be empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As ReverseRepoBondDataDataTable = CType(MyBase.Clone,ReverseRepoBondDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning the typed class lets base cloning and copying produce a
        ''' ReverseRepoBondDataDataTable, which the cast in Clone depends on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New ReverseRepoBondDataDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name in the existing Columns collection instead of creating it.
        ''' A name that is not present leaves its field as Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnsendFreezeUnit = MyBase.Columns("sendFreezeUnit")
            Me.columnMarketPrice = MyBase.Columns("MarketPrice")
            Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in the same order the positional Add overload expects, adds them,
        ''' and then applies constraints.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnsendFreezeUnit = New DataColumn("sendFreezeUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsendFreezeUnit)
            Me.columnMarketPrice = New DataColumn("MarketPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketPrice)
            Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueSC)
            ' qMasterID, qStockCode, PurchaseDate, MaturityDate, MarketPrice and MarketValueSC
            ' reject DBNull. UnitFaceValue and sendFreezeUnit keep the default, which allows
            ' nulls.
            Me.columnqMasterID.AllowDBNull = false
            ' String length limits: 100 characters for qMasterID and 50 for qStockCode.
            Me.columnqMasterID.MaxLength = 100
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            ' sendFreezeUnit and MarketPrice are read-only, so edits to these columns on rows
            ' already in the table raise an exception.
            Me.columnsendFreezeUnit.ReadOnly = true
            Me.columnMarketPrice.AllowDBNull = false
            Me.columnMarketPrice.ReadOnly = true
            Me.columnMarketValueSC.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It only becomes part of the table after
        ''' one of the Add overloads is called.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewReverseRepoBondDataRow() As ReverseRepoBondDataRow
            Return CType(Me.NewRow,ReverseRepoBondDataRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this hook, which is why every row in this table is a
        ''' ReverseRepoBondDataRow and the casts in the event handlers hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New ReverseRepoBondDataRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to expect.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ReverseRepoBondDataRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first. The typed event is raised only when a handler is attached,
        ''' because the event's backing field is Nothing until then.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' ReverseRepoBondDataRowChangedEvent is the field behind the
            ' ReverseRepoBondDataRowChanged event; checking it avoids building event args nobody
            ' will receive.
            If (Not (Me.ReverseRepoBondDataRowChangedEvent) Is Nothing) Then
                RaiseEvent ReverseRepoBondDataRowChanged(Me, New ReverseRepoBondDataRowChangeEvent(CType(e.Row,ReverseRepoBondDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, carrying the same row and action as the base event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ReverseRepoBondDataRowChangingEvent) Is Nothing) Then
                RaiseEvent ReverseRepoBondDataRowChanging(Me, New ReverseRepoBondDataRowChangeEvent(CType(e.Row,ReverseRepoBondDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is deleted. The row is still passed as the typed class so handlers
        ''' can read it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ReverseRepoBondDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent ReverseRepoBondDataRowDeleted(Me, New ReverseRepoBondDataRowChangeEvent(CType(e.Row,ReverseRepoBondDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, after the base handlers have run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ReverseRepoBondDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent ReverseRepoBondDataRowDeleting(Me, New ReverseRepoBondDataRowChangeEvent(CType(e.Row,ReverseRepoBondDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row from the collection outright instead of marking it Deleted, so
        ''' the removal is not kept as a pending change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveReverseRepoBondDataRow(ByVal row As ReverseRepoBondDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table during XML serialization. The type is a
        ''' sequence of two wildcards plus two fixed attributes, and the DataSet's own schema is
        ''' registered in xs as a side effect.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
            Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
            Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
            ' A fresh DsProBndBo supplies the namespace and the full schema, independent of any
            ' existing instance.
            Dim ds As DsProBndBo = New DsProBndBo()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, and
            ' validation of them is lax.
            Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, also
            ' checked laxly.
            Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the DataSet namespace and the table type name, so a reader
            ' can tell which typed table the content belongs to.
            Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ReverseRepoBondDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already has schemas for this target namespace, each one is serialized and
            ' compared with this DataSet's schema to avoid adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim currentSchema As Schema.XmlSchema = Nothing
                    ' s1 holds the DataSet schema bytes once, and each candidate is written into
                    ' s2 in turn.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        currentSchema = CType(schemas.Current,Schema.XmlSchema)
                        ' Truncates s2 so that bytes from the previous candidate do not affect the
                        ' comparison.
                        s2.SetLength(0)
                        currentSchema.Write(s2)
                        ' Schemas with different serialized lengths are skipped without a byte
                        ' comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 reaches its end or a pair of
                            ' bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match, so the type is
                            ' returned and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams whether the method returns early,
                    ' finishes the loop or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched, so the DataSet schema
            ' is added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ReverseRepoRDListingDataDataTable
        Inherits TypedTableBase(Of ReverseRepoRDListingDataRow)
        
        ''' <summary>
        ''' Sets the table name and then builds the columns between BeginInit and EndInit, so the
        ''' table is fully set up before EndInit completes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ReverseRepoRDListingData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table. CaseSensitive, Locale and Namespace are
        ''' copied only when they differ from the source's DataSet, so matching values stay
        ''' inherited. The table must belong to a DataSet, because table.DataSet is read without a
        ''' check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form rather than by reference.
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
        ''' Deserialization constructor. The base restores the columns and rows from info, and then
        ''' InitVars runs so the typed column fields can be set from the restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors return the stored fields, which stay Nothing until InitClass or
        ''' InitVars has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RateColumn() As DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns Rows.Count and is hidden from property browsers.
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
        ''' Indexes into Rows and casts to the typed row. An index outside the range from 0 to Count
        ''' - 1 throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ReverseRepoRDListingDataRow
            Get
                Return CType(Me.Rows(index),ReverseRepoRDListingDataRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of the table's row-changing notification. Its backing field remains
        ''' Nothing until a handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ReverseRepoRDListingDataRowChanging As ReverseRepoRDListingDataRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of the row-changed notification, with the same behavior for the
        ''' backing field.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ReverseRepoRDListingDataRowChanged As ReverseRepoRDListingDataRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
