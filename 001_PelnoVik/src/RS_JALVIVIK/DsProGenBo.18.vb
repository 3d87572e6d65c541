' Defines two typed tables nested in the DsProGenBo dataset, the first keyed on qEventTrxID and
' the second exposing price columns and a row count. Rows are created through NewRow, which calls
' NewRowFromBuilder, so every row is the matching typed row class and the casts in the add and
' find helpers hold. InitClass builds the columns and constraints once, and InitVars re-reads the
' column fields by name after cloning or deserialization. Row changes pass through the overridden
' On* hooks, which raise the base events first and then typed events. GetTypedTableSchema supplies
' the XML schema for serialization and adds the dataset schema to the caller's set at most once
' per identical copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionTrnCheckTranDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionTrnCheckTranRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change to a row is committed, with the row
            ''' already cast to the typed row class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowChanging As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after a row change has been applied.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowChanged As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowDeleting As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after a row has been marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowDeleted As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnCheckTranRow(ByVal row As pLorvoVexPositionTrnCheckTranRow)
                ' Rows.Add runs the column checks and the unique key, so a row whose qEventTrxID
                ' is already present is rejected with a ConstraintException and the table is left
                ' unchanged.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnCheckTranRow(ByVal Perc As Double, ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal SettCurrency As String, ByVal Remarks As String, ByVal TradeDate As Date, ByVal AccDate As Date, ByVal TranPrice As Double, ByVal qStockCode As String, ByVal qFundCode As String, ByVal UnitFaceValue As Decimal, ByVal Marketprice As Double, ByVal CloseCycle As Integer, ByVal Marketvalue As Double, ByVal SCNetProceed As Decimal, ByVal KeyInDate As Date) As pLorvoVexPositionTrnCheckTranRow
                ' The cast succeeds because NewRowFromBuilder below creates
                ' pLorvoVexPositionTrnCheckTranRow instances.
                Dim rowpLorvoVexPositionTrnCheckTranRow As pLorvoVexPositionTrnCheckTranRow = CType(Me.NewRow,pLorvoVexPositionTrnCheckTranRow)
                ' The array order must match the column order built in InitClass, because
                ' ItemArray assigns by position: index 0 is Perc, index 1 is qEventTrxID and index
                ' 16 is KeyInDate, 17 values for 17 columns.
                Dim columnValuesArray() As Object = New Object() {Perc, qEventTrxID, qTrnCode, qProductType, SettCurrency, Remarks, TradeDate, AccDate, TranPrice, qStockCode, qFundCode, UnitFaceValue, Marketprice, CloseCycle, Marketvalue, SCNetProceed, KeyInDate}
                ' Values are set on the row while it is still detached, so nothing is in the table
                ' yet if a value fails its column's type or length check.
                rowpLorvoVexPositionTrnCheckTranRow.ItemArray = columnValuesArray
                ' Only here does the row join the table, and the key, null and change events fire
                ' at this point.
                Me.Rows.Add(rowpLorvoVexPositionTrnCheckTranRow)
                ' Returning the added row lets the caller keep editing it without calling
                ' FindByqEventTrxID.
                Return rowpLorvoVexPositionTrnCheckTranRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pLorvoVexPositionTrnCheckTranRow
                ' Rows.Find relies on the primary key that InitClass sets on qEventTrxID; when no
                ' row has that id it returns Nothing, and casting Nothing yields Nothing, so
                ' callers must test the result.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pLorvoVexPositionTrnCheckTranRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone makes the new table through CreateInstance, so the cast to this
                ' typed class holds; it copies the schema, not the rows.
                Dim cln As pLorvoVexPositionTrnCheckTranDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnCheckTranDataTable)
                ' InitVars looks each column up by name in the clone, so the clone's column fields
                ' refer to the clone's own columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here is what lets the base Clone and the framework
                ' produce typed tables instead of plain DataTable objects.
                Return New pLorvoVexPositionTrnCheckTranDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name; the DataColumnCollection indexer returns Nothing
                ' for an unknown name, so renaming a column in InitClass without renaming it here
                ' leaves that field Nothing.
                Me.columnPerc = MyBase.Columns("Perc")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnMarketprice = MyBase.Columns("Marketprice")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                Me.columnMarketvalue = MyBase.Columns("Marketvalue")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which the columns are added fixes their ItemArray positions, which
                ' the value array in AddpLorvoVexPositionTrnCheckTranRow depends on.
                Me.columnPerc = New DataColumn("Perc", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerc)
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnMarketprice = New DataColumn("Marketprice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketprice)
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnMarketvalue = New DataColumn("Marketvalue", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketvalue)
                Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' Passing True marks this unique constraint as the primary key, which is what
                ' Rows.Find in FindByqEventTrxID searches on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                ' Perc, Marketprice, CloseCycle and Marketvalue are the only read-only columns,
                ' and these four are also the only columns left nullable.
                Me.columnPerc.ReadOnly = true
                ' Setting AllowDBNull to False makes Rows.Add reject a row whose qEventTrxID is
                ' missing.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' String lengths are enforced on assignment, so a 20-character qEventTrxID is
                ' rejected because the limit is 19.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                Me.columnRemarks.AllowDBNull = false
                ' The value equals Integer.MaxValue, so Remarks has no practical length limit but,
                ' by the line above, still cannot be null.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnTradeDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnTranPrice.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnUnitFaceValue.AllowDBNull = false
                ' Read-only means an existing row's value cannot be changed, which leaves these
                ' columns to be filled when a row is created or loaded.
                Me.columnMarketprice.ReadOnly = true
                Me.columnCloseCycle.ReadOnly = true
                Me.columnMarketvalue.ReadOnly = true
                Me.columnSCNetProceed.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnCheckTranRow() As pLorvoVexPositionTrnCheckTranRow
                ' NewRow builds the row through NewRowFromBuilder with the table's schema but
                ' leaves it detached, so it is not in Rows until it is passed to
                ' AddpLorvoVexPositionTrnCheckTranRow.
                Return CType(Me.NewRow,pLorvoVexPositionTrnCheckTranRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The framework calls this for every new row, including rows created while loading
                ' data, which is why every row in this table is the typed class.
                Return New pLorvoVexPositionTrnCheckTranRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class it holds, which must match the class
                ' created in NewRowFromBuilder.
                Return GetType(pLorvoVexPositionTrnCheckTranRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged listeners see the change
                ' before the typed event below.
                MyBase.OnRowChanged(e)
                ' The event's backing delegate is Nothing while no handler is attached, so the
                ' event-args object is only allocated when someone is listening.
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowChanged(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' As in OnRowChanged, the base RowChanging event fires before the typed one.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowChanging(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The base RowDeleted event fires before the typed RowDeleted event.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowDeleted(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The base RowDeleting event fires before the typed RowDeleting event.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowDeleting(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnCheckTranRow(ByVal row As pLorvoVexPositionTrnCheckTranRow)
                ' Rows.Remove detaches the row outright instead of marking it Deleted, so no
                ' pending deletion remains in the table's change tracking.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type for this table alone; the column definitions come from
                ' the dataset schema added to xs further down.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' for the inline schema, and lax processing validates them only where a definition
                ' is known.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A MinOccurs of 0 makes the inline schema optional.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs stands for an unbounded count.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard accepts the DataSet diffgram element that carries the row
                ' data.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' A MinOccurs of 1 makes the diffgram element required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attributes record the dataset namespace and the table class name so
                ' that a reader can rebuild the right typed table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnCheckTranDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence becomes the content of the type only after both wildcards are in
                ' it.
                type.Particle = sequence
                ' The full dataset schema is what describes the columns; it is added to xs unless
                ' an identical copy is already there.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Only schemas under the same target namespace are compared, as any copy
                        ' of this dataset schema would be filed under it.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so earlier
                            ' candidates leave no bytes behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte-by-byte loop
                            ' only runs for same-length schemas.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first differing byte; if both streams hold
                                ' 500 bytes and differ at index 120, s1.Position ends at 121, not
                                ' 500, and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already present and is not added again.
                                If (s1.Position = s1.Length) Then
                                    ' Returning from inside the Try still runs the Finally block,
                                    ' so both streams are closed on this path too.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing happens in Finally so the streams are released whether the
                        ' search returns early, ends normally or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema under that namespace or none matched byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_CheckInvalidTran_PriceThresHoldDataTable
            Inherits TypedTableBase(Of sp_CheckInvalidTran_PriceThresHoldRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass, so the columns are added to an already
                ' named table.
                Me.TableName = "sp_CheckInvalidTran_PriceThresHold"
                ' BeginInit and EndInit wrap InitClass so the columns and constraints are set up
                ' as one initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source dataset's, so a table that follows its dataset's defaults keeps following
                ' them here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString form, which is the culture name.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whatever their values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data.
                MyBase.New(info, context)
                ' InitVars then binds the column fields to the columns the base constructor
                ' restored.
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' The column accessors return the fields set by InitClass or InitVars, so they
                    ' hold Nothing until one of those has run.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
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
            Public ReadOnly Property TranPriceColumn() As DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As DataColumn
                Get
                    ' PriceColumn and PriceMovementColumn are the two accessors here with no
                    ' matching column in pLorvoVexPositionTrnCheckTranDataTable.
                    Return Me.columnPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceMovementColumn() As DataColumn
                Get
                    Return Me.columnPriceMovement
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so
                    ' it can be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
