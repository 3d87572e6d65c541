' Defines two strongly typed tables nested in the DsProGenBo dataset. The first holds transaction
' check rows keyed by a unique qEventTrxID. The second carries fund, stock, trade code, product
' type, face value, transaction price, price and price movement columns. Each table keeps its
' DataColumn objects in private fields: InitClass fills them while building the schema, and
' InitVars fills them again by name after cloning or deserialization, so the fields must be
' rebound whenever the column objects change. Rows come from NewRow, which routes through
' NewRowFromBuilder, base row events are raised again as typed events, and GetTypedTableSchema
' describes the first table for XML schema export.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_UnitPricing
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionTrnCheckTranDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionTrnCheckTranRow)
            
            ''' <summary>
            ''' Cached column objects for the check table. InitClass creates them and InitVars looks
            ''' them up again by name, so code reading a field before either runs sees Nothing.
            ''' </summary>
            Private columnPerc As DataColumn
            
            Private columnqEventTrxID As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnTranPrice As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnMarketprice As DataColumn
            
            Private columnCloseCycle As DataColumn
            
            Private columnMarketvalue As DataColumn
            
            Private columnSCNetProceed As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            ''' <summary>
            ''' These four events are raised by the OnRow overrides below, after the base handlers
            ''' have run and only when at least one handler is attached. Each passes the row already
            ''' cast to pLorvoVexPositionTrnCheckTranRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowChanging As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowChanged As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowDeleting As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowDeleted As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnCheckTranRow(ByVal row As pLorvoVexPositionTrnCheckTranRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnCheckTranRow(ByVal Perc As Double, ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal SettCurrency As String, ByVal Remarks As String, ByVal TradeDate As Date, ByVal AccDate As Date, ByVal TranPrice As Double, ByVal qStockCode As String, ByVal qFundCode As String, ByVal UnitFaceValue As Decimal, ByVal Marketprice As Double, ByVal CloseCycle As Integer, ByVal Marketvalue As Double, ByVal SCNetProceed As Decimal, ByVal KeyInDate As Date) As pLorvoVexPositionTrnCheckTranRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds
                ' here.
                Dim rowpLorvoVexPositionTrnCheckTranRow As pLorvoVexPositionTrnCheckTranRow = CType(Me.NewRow,pLorvoVexPositionTrnCheckTranRow)
                ' The array positions follow the Columns.Add order in InitClass: Perc is index 0,
                ' qEventTrxID index 1 and KeyInDate index 16. Reordering the parameters or the
                ' columns puts values in the wrong columns or makes the type conversion fail.
                Dim columnValuesArray() As Object = New Object() {Perc, qEventTrxID, qTrnCode, qProductType, SettCurrency, Remarks, TradeDate, AccDate, TranPrice, qStockCode, qFundCode, UnitFaceValue, Marketprice, CloseCycle, Marketvalue, SCNetProceed, KeyInDate}
                ' Assigning ItemArray converts each value to its column's type and checks
                ' MaxLength, so a three-character qTrnCode is rejected here, before the row
                ' reaches the table.
                rowpLorvoVexPositionTrnCheckTranRow.ItemArray = columnValuesArray
                ' Rows.Add applies the table's constraints: a qEventTrxID already present raises
                ' ConstraintException, and a DBNull in a column with AllowDBNull false raises
                ' NoNullAllowedException.
                Me.Rows.Add(rowpLorvoVexPositionTrnCheckTranRow)
                Return rowpLorvoVexPositionTrnCheckTranRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pLorvoVexPositionTrnCheckTranRow
                ' Works only because InitClass makes qEventTrxID the primary key through
                ' Constraint1. The lookup uses that key and returns Nothing when no row has the
                ' given ID.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pLorvoVexPositionTrnCheckTranRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance made by CreateInstance.
                ' InitVars then points the clone's fields at the clone's own columns by name,
                ' which the base Clone does not do.
                Dim cln As pLorvoVexPositionTrnCheckTranDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnCheckTranDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base Clone and Copy call this to get an instance of the typed class rather than
                ' a plain DataTable, which is what makes the cast in Clone valid.
                Return New pLorvoVexPositionTrnCheckTranDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. A name missing from Columns leaves the field
                ' Nothing, and the failure then shows up wherever that field is used rather than
                ' here.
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' This Columns.Add order fixes the ItemArray positions used by
                ' AddpLorvoVexPositionTrnCheckTranRow.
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
                ' The final True makes this unique constraint the table's primary key on
                ' qEventTrxID, which Rows.Find in FindByqEventTrxID depends on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                ' ReadOnly on Perc, Marketprice, CloseCycle and Marketvalue makes the table reject
                ' edits to these values, so they are supplied when the row is first filled.
                Me.columnPerc.ReadOnly = true
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' MaxLength only limits string columns; assigning an ID longer than 19 characters
                ' raises ArgumentException.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Remarks has no practical length limit, but it
                ' still may not be null.
                Me.columnRemarks.MaxLength = 2147483647
                ' Columns with AllowDBNull false must hold a value before the row is added, or
                ' Rows.Add throws NoNullAllowedException. A row from
                ' NewpLorvoVexPositionTrnCheckTranRow starts with these columns empty.
                Me.columnTradeDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnTranPrice.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnMarketprice.ReadOnly = true
                Me.columnCloseCycle.ReadOnly = true
                Me.columnMarketvalue.ReadOnly = true
                Me.columnSCNetProceed.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnCheckTranRow() As pLorvoVexPositionTrnCheckTranRow
                ' The new row is detached, and its columns hold defaults until it is filled and
                ' passed to AddpLorvoVexPositionTrnCheckTranRow.
                Return CType(Me.NewRow,pLorvoVexPositionTrnCheckTranRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base table calls this whenever it makes a row, so every row the table
                ' creates internally is a pLorvoVexPositionTrnCheckTranRow.
                Return New pLorvoVexPositionTrnCheckTranRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row type to use when it builds row arrays, for
                ' example the arrays returned by Select.
                Return GetType(pLorvoVexPositionTrnCheckTranRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Calling the base first lets untyped RowChanged subscribers run before the typed
                ' event, and the Is Nothing test avoids building the event object when nobody is
                ' listening.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowChanged(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing is raised before the change is applied, so a handler that throws here
                ' stops the add or edit.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowChanging(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Deleted fires after the row state becomes Deleted, so handlers reading current
                ' values of e.Row get DeletedRowInaccessibleException. Original values stay
                ' readable until changes are accepted.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowDeleted(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting runs before the delete takes effect, while the row's current values can
                ' still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowDeleting(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnCheckTranRow(ByVal row As pLorvoVexPositionTrnCheckTranRow)
                ' Rows.Remove deletes the row and takes it out of the collection at once. It is
                ' not left in the Deleted state for a later update to send to the database.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                ' The type built here is a sequence: any XML Schema content zero or more times,
                ' then one diffgram element. It carries fixed namespace and tableTypeName
                ' attributes that name this table.
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' In XmlSchemaParticle, a MaxOccurs of Decimal.MaxValue stands for unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default, makes the diffgram element
                ' required exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnCheckTranDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for this target namespace, each one is
                ' written out and compared with the dataset schema, so the same schema is not
                ' added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schemaItem As Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schemaItem = CType(schemas.Current,Schema.XmlSchema)
                            ' s2 is reused for each candidate and is truncated before writing,
                            ' while s1 keeps the dataset schema that was written once.
                            s2.SetLength(0)
                            schemaItem.Write(s2)
                            ' Unequal lengths skip the byte comparison, so only candidates of the
                            ' same serialized size are examined.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from both streams and advances both
                                ' positions. The loop stops at the first unequal pair or at the
                                ' end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Finding s1 at its end counts as a match, and the type is
                                ' returned without adding the schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both streams on every path, including the early Return
                        ' from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set or no candidate counted as a
                ' match, so the dataset schema is added before the type is returned.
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
            
            ''' <summary>
            ''' Cached columns of the price threshold table. InitClass or InitVars sets them, and
            ''' each Column property below returns its field as it stands.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnTranPrice As DataColumn
            
            Private columnPrice As DataColumn
            
            Private columnPriceMovement As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the schema is built, and BeginInit and EndInit
                ' bracket InitClass so the table finishes its column and constraint setup once, at
                ' EndInit.
                Me.TableName = "sp_CheckInvalidTran_PriceThresHold"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies settings from an untyped table. The table must belong to a DataSet, or
                ' reading table.DataSet raises NullReferenceException. CaseSensitive, Locale and
                ' Namespace are copied only when they differ from that dataset's values.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied; this constructor copies no columns
                ' or rows.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores schema and data from the serialization stream, and
                ' InitVars then binds the fields to the restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' Returns Nothing until InitClass or InitVars has run; the other Column
                    ' properties behave the same way.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PriceMovementColumn() As DataColumn
                Get
                    Return Me.columnPriceMovement
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows marked Deleted whose deletion has
                    ' not yet been accepted. Browsable false hides the property from designer
                    ' property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
