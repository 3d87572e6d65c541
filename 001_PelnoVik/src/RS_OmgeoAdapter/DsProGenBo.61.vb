' Strongly typed DataTable classes nested in the DsProGenBo dataset, holding position settlement
' rows with fixed column names, types, lengths and a single-column key. In the first table,
' InitClass creates the ten columns in a set order with their rules. InitVars finds the same
' columns again by name after Clone, so the two methods must use the same names. New rows come
' from NewRow through NewRowFromBuilder as the typed row class, and the row-lifecycle overrides
' pass each base event on as a typed event. GetTypedTableSchema supplies the XML schema for
' serialization and adds the dataset schema to the caller's set only when no byte-identical schema
' is already there.
Option Strict On
Option Explicit On


Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionTranSettMasterDetailSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTranSettMasterDetailSelectRow)
            
            ''' <summary>
            ''' Each column accessor returns the DataColumn field set by InitClass or InitVars, so
            ''' it gives Nothing if InitVars ran on a table that has no column of that name, because
            ''' the name-based Columns indexer returns Nothing on a miss.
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
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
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
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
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
            Public ReadOnly Property SettleIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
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
            Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This counts every entry in Rows, including rows marked Deleted that have not
                    ' yet been accepted, so it can be higher than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTranSettMasterDetailSelectRow
                Get
                    ' An index outside 0 to Count-1 throws from the underlying row collection; the
                    ' cast cannot fail because NewRowFromBuilder makes every row in this table the
                    ' typed row class.
                    Return CType(Me.Rows(index),pLorvoVexPositionTranSettMasterDetailSelectRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTranSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionTranSettMasterDetailSelectRow)
                ' Adding a row that already belongs to another table throws, and a row whose
                ' qEventTrxID matches one already present fails the unique constraint and is not
                ' added.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTranSettMasterDetailSelectRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal TradeDate As Date, ByVal SettleID As String, ByVal SCNetProceed As Decimal, ByVal SettCurrency As String, ByVal UnitFaceValue As Decimal, ByVal AccDate As Date) As pLorvoVexPositionTranSettMasterDetailSelectRow
                ' NewRow calls NewRowFromBuilder below, which is why this cast to the typed row
                ' always succeeds; the row stays detached until Rows.Add.
                Dim row1 As pLorvoVexPositionTranSettMasterDetailSelectRow = CType(Me.NewRow,pLorvoVexPositionTranSettMasterDetailSelectRow)
                ' The values must follow the column order set by the Columns.Add calls in
                ' InitClass: qEventTrxID is ordinal 0, TradeDate is 4 and AccDate is 9, so
                ' swapping two arguments of the same type puts data in the wrong column without
                ' any error.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qFundCode, qStockCode, TradeDate, SettleID, SCNetProceed, SettCurrency, UnitFaceValue, AccDate}
                ' Assigning ItemArray converts and checks each value against its column, so a
                ' string longer than that column's MaxLength, for example a 3-character qTrnCode
                ' against the limit of 2, throws here before the row is added.
                row1.ItemArray = columnValuesArray
                ' The not-null and unique rules are checked here; if Add throws, the row stays
                ' detached and is not returned.
                Me.Rows.Add(row1)
                Return row1
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pLorvoVexPositionTranSettMasterDetailSelectRow
                ' Rows.Find works only because InitClass marks qEventTrxID as the primary key; it
                ' returns Nothing when no row has that value, so callers must check the result
                ' before using it.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pLorvoVexPositionTranSettMasterDetailSelectRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema without the data and makes the new object
                ' through CreateInstance, but the column fields of the copy are still empty, so
                ' InitVars must run before any column accessor is used on it.
                Dim cln As pLorvoVexPositionTranSettMasterDetailSelectDataTable = CType(MyBase.Clone,pLorvoVexPositionTranSettMasterDetailSelectDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Overriding this makes the base class's copy operations produce this typed class
                ' rather than a plain DataTable, which the cast in Clone depends on.
                Return New pLorvoVexPositionTranSettMasterDetailSelectDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' These lookups are by name and must match the names given in InitClass exactly;
                ' any column not found leaves its field as Nothing.
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnSettleID = MyBase.Columns("SettleID")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnAccDate = MyBase.Columns("AccDate")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Columns.Add calls fixes each column's ordinal, which the
                ' ItemArray in the ten-argument add method relies on.
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnSettleID = New Global.System.Data.DataColumn("SettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                Me.columnSCNetProceed = New Global.System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                ' The final True makes this constraint the table's primary key, which is what
                ' FindByqEventTrxID searches through Rows.Find.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                ' Every one of the ten columns is set to AllowDBNull False below, so a row can be
                ' added only after all ten fields hold a value.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' The string limits are 19 for qEventTrxID and SettleID, 2 for qTrnCode, 15 for
                ' qFundCode, 50 for qStockCode and 3 for SettCurrency; assigning a longer string
                ' throws.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' The Date and Decimal columns get no MaxLength, only the not-null rule.
                Me.columnTradeDate.AllowDBNull = false
                Me.columnSettleID.AllowDBNull = false
                Me.columnSettleID.MaxLength = 19
                Me.columnSCNetProceed.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTranSettMasterDetailSelectRow() As pLorvoVexPositionTranSettMasterDetailSelectRow
                ' The returned row is detached and none of the columns has a DefaultValue, so
                ' every field starts as DBNull and must be set before the row is added.
                Return CType(Me.NewRow,pLorvoVexPositionTranSettMasterDetailSelectRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base class calls this whenever it builds a row, which is how every row in
                ' the table becomes the typed row class.
                Return New pLorvoVexPositionTranSettMasterDetailSelectRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' This tells the base class which row type to use when it creates typed row
                ' arrays.
                Return GetType(pLorvoVexPositionTranSettMasterDetailSelectRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, and the typed event is raised only when a handler
                ' is attached; in Visual Basic the name ending in Event is the event's hidden
                ' delegate field, and it is Nothing when no handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowChanged(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Handlers of the Changing event see the row before the change is committed, so an
                ' exception thrown here stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowChanging(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time Deleted is raised the row is in the Deleted state, so handlers that
                ' read its current values get an exception and must read the Original version
                ' instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowDeleted(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting is raised before the row is marked, while its current values can still
                ' be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowDeleting(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTranSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionTranSettMasterDetailSelectRow)
                ' Remove deletes the row and drops it from the collection at once, so unlike
                ' Delete it leaves no Deleted row behind to send to a database.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' This method builds the schema type that the XmlSchemaProvider attribute points
                ' to for table-level XML serialization, and it also makes sure the dataset's own
                ' schema is in the supplied set.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' The dataset instance is made only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' so a schema can be written inline in front of the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which holds the row data together with its change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName attributes tell a reader which dataset
                ' namespace and which typed table class the content belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTranSettMasterDetailSelectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' This checks only whether some schema with the same target namespace is already
                ' in the set; whether it is the same schema is decided by the byte comparison
                ' below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1, and each candidate schema in
                        ' the set is written into s2 so the two can be compared as bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate so bytes from an earlier schema
                            ' cannot take part in the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot be equal, so the byte-by-byte
                            ' loop runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty on purpose: the condition itself reads
                                ' one byte from each stream and stops at the end of s1 or at the
                                ' first differing byte.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched; for two 500-byte
                                ' streams that differ at byte 120, s1.Position stops at 120 rather
                                ' than 500, so the next candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path out, including the
                        ' early Return when a match is found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set had no schema for the namespace or none of them was
                ' byte-identical, so the dataset schema is added and the same type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionSettMasterDetailSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionSettMasterDetailSelectRow)
            
            ''' <summary>
            ''' These fields hold this table's column objects so each column can be reached without
            ''' a name lookup.
            ''' </summary>
            Private columnqSettleID As Global.System.Data.DataColumn
            
            Private columnqEventTrxID As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnSettleAmt As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnSettleBankAcc As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnAccDate As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before the columns are built, and the whole build runs between
                ' BeginInit and EndInit.
                Me.TableName = "pLorvoVexPositionSettMasterDetailSelect"
                ' BeginInit holds back the table's setup checks until EndInit, so InitClass can
                ' add columns and rules in any order.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' This constructor takes table-level settings from an existing table, and
                ' table.DataSet must not be Nothing because it is read for the comparisons below.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' differs from its dataset, so a table that followed its dataset's setting keeps
                ' following the dataset's setting here too.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, and no columns or rows are copied
                ' by this constructor.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
        End Class
        
    End Class
    
End Namespace
