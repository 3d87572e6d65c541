' Defines two strongly typed DataTable classes nested inside the DsProGenBo DataSet, each a table
' of typed rows. The first table holds four required string columns, with qCPCode as its primary
' key, and offers typed add, find and remove methods. It also raises typed row events by wrapping
' the base-class notifications. InitClass builds the columns and constraints, while InitVars only
' looks existing columns up by name after cloning or deserialization, so the two must use the same
' column names. GetTypedTableSchema supplies the XML schema used during serialization, and the
' second table declares column fields, read-only column accessors and constructors that set the
' table name or copy settings from another table.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class BoAAAPHMExcelColDataTable
            Inherits TypedTableBase(Of BoAAAPHMExcelColRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging below, after the base handlers run and before the change
            ''' is committed, with the row cast to the typed row class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMExcelColRowChanging As BoAAAPHMExcelColRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAPHMExcelColRow(ByVal row As BoAAAPHMExcelColRow)
                ' The row must be detached and created by this table, for example through
                ' NewBoAAAPHMExcelColRow. A row already in a table, or one whose qCPCode is
                ' already present, makes Rows.Add throw.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAPHMExcelColRow(ByVal qCPCode As String, ByVal ExtFundCodeCol As String, ByVal ExtStockCodeCol As String, ByVal ExtUFVCol As String) As BoAAAPHMExcelColRow
                ' ItemArray assigns values by position, so the array order must match the order in
                ' which InitClass adds the columns: qCPCode, ExtFundCodeCol, ExtStockCodeCol,
                ' ExtUFVCol. A Nothing argument leaves that column null, which the AllowDBNull =
                ' false rules reject when the row is added. A value longer than the MaxLength set
                ' in InitClass is rejected when assigned, so a 21-character qCPCode fails.
                Dim rowBoAAAPHMExcelColRow As BoAAAPHMExcelColRow = CType(Me.NewRow,BoAAAPHMExcelColRow)
                Dim columnValuesArray() As Object = New Object() {qCPCode, ExtFundCodeCol, ExtStockCodeCol, ExtUFVCol}
                rowBoAAAPHMExcelColRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowBoAAAPHMExcelColRow)
                Return rowBoAAAPHMExcelColRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCPCode(ByVal qCPCode As String) As BoAAAPHMExcelColRow
                ' Rows.Find searches the primary key, which the unique constraint created in
                ' InitClass defines as qCPCode alone, so the key array has exactly one element.
                ' Returns Nothing when no row matches.
                Return CType(Me.Rows.Find(New Object() {qCPCode}),BoAAAPHMExcelColRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema into an instance made by CreateInstance, so the
                ' result is this typed class, but its column fields are still unset. InitVars
                ' rebinds them to the clone's own columns; without that call the typed accessors
                ' would be Nothing.
                Dim cln As BoAAAPHMExcelColDataTable = CType(MyBase.Clone,BoAAAPHMExcelColDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by the base class when it needs a new empty table, for example during
                ' Clone, so copies come back as this typed class rather than a plain DataTable.
                Return New BoAAAPHMExcelColDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnExtFundCodeCol = MyBase.Columns("ExtFundCodeCol")
                Me.columnExtStockCodeCol = MyBase.Columns("ExtStockCodeCol")
                Me.columnExtUFVCol = MyBase.Columns("ExtUFVCol")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Columns.Add calls fixes the column positions that
                ' AddBoAAAPHMExcelColRow relies on when it fills ItemArray.
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnExtFundCodeCol = New DataColumn("ExtFundCodeCol", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtFundCodeCol)
                Me.columnExtStockCodeCol = New DataColumn("ExtStockCodeCol", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtStockCodeCol)
                Me.columnExtUFVCol = New DataColumn("ExtUFVCol", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtUFVCol)
                ' The final True makes this constraint the table's primary key on qCPCode, which
                ' is what FindByqCPCode searches. Duplicate codes therefore raise a constraint
                ' error when a row is added or changed.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqCPCode}, true))
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.Unique = true
                ' The length limits are 20 characters for qCPCode and 15 for each of the three
                ' other columns, and all four columns reject null values.
                Me.columnqCPCode.MaxLength = 20
                Me.columnExtFundCodeCol.AllowDBNull = false
                Me.columnExtFundCodeCol.MaxLength = 15
                Me.columnExtStockCodeCol.AllowDBNull = false
                Me.columnExtStockCodeCol.MaxLength = 15
                Me.columnExtUFVCol.AllowDBNull = false
                Me.columnExtUFVCol.MaxLength = 15
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAPHMExcelColRow() As BoAAAPHMExcelColRow
                ' The new row is detached and carries the table's schema. It only becomes part of
                ' the table once it is passed to AddBoAAAPHMExcelColRow.
                Return CType(Me.NewRow,BoAAAPHMExcelColRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this, so every row the table creates is a
                ' BoAAAPHMExcelColRow. That is what makes the CType casts in
                ' NewBoAAAPHMExcelColRow and the event overrides succeed.
                Return New BoAAAPHMExcelColRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type this table holds, so it can build typed row
                ' arrays.
                Return GetType(BoAAAPHMExcelColRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so untyped RowChanged handlers run before the typed
                ' event. Testing the event's backing delegate means the typed event arguments are
                ' only allocated when a handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.BoAAAPHMExcelColRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMExcelColRowChanged(Me, New BoAAAPHMExcelColRowChangeEvent(CType(e.Row,BoAAAPHMExcelColRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is applied, and an exception thrown by a typed handler
                ' here propagates out of the change being made to the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAPHMExcelColRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMExcelColRowChanging(Me, New BoAAAPHMExcelColRowChangeEvent(CType(e.Row,BoAAAPHMExcelColRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged: the base Deleted handlers run first, then the
                ' typed event is raised only if it has a subscriber.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAPHMExcelColRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMExcelColRowDeleted(Me, New BoAAAPHMExcelColRowChangeEvent(CType(e.Row,BoAAAPHMExcelColRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Same pattern again for the deleting notification, which runs before the row is
                ' marked deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAPHMExcelColRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMExcelColRowDeleting(Me, New BoAAAPHMExcelColRowChangeEvent(CType(e.Row,BoAAAPHMExcelColRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAPHMExcelColRow(ByVal row As BoAAAPHMExcelColRow)
                ' Rows.Remove takes the row out of the collection completely rather than leaving
                ' it in the Deleted state, so nothing remains for a later update to act on. The
                ' row must belong to this table.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type in three parts. It has a sequence with an optional,
                ' unbounded any-element from the XML Schema namespace, followed by at least one
                ' any-element from the diffgram namespace. It also carries two fixed attributes
                ' that record the dataset namespace and this table's type name. Lax processing
                ' validates only the elements whose schema is known.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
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
                attribute2.FixedValue = "BoAAAPHMExcelColDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' dsSchema is the whole dataset's schema. It is added to xs only if the set does
                ' not already hold a byte-identical schema under the same target namespace, so
                ' repeated calls do not add it twice.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are written to memory streams so they can be compared as bytes:
                    ' lengths first, then contents.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate schema in the namespace, so it is
                            ' emptied before each write to keep earlier output from being
                            ' compared.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the end of s1 or at the first differing byte.
                                ' For two 500-byte schemas that differ at byte 120, ReadByte has
                                ' already advanced, so Position stops at 120 rather than 500, and
                                ' the search moves on to the next candidate.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched, so the
                                ' existing schema is kept and only the complex type is returned.
                                If (s1.Position = s1.Length) Then
                                    ' Returning inside the Try still runs the Finally block, which
                                    ' closes both streams.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the target namespace is absent from xs, or when none of its schemas
                ' matched byte for byte. In the second case a differing schema with the same
                ' namespace is added alongside the existing ones.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
            
            ''' <summary>
            ''' Each column field backs the read-only property of the same name below. Either
            ''' InitClass or InitVars must set it before it is used, otherwise the property returns
            ''' Nothing.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            Private columnHistoryDate As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnDevCostFC As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnBookValue As DataColumn
            
            Private columnBookValue1Int As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnRefMarketValueFC As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            Private columnExchgRate As DataColumn
            
            Private columnUnrealisedGainsStock As DataColumn
            
            Private columnDRGainsStock As DataColumn
            
            Private columnCRGainsStock As DataColumn
            
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnDRGainsExchg As DataColumn
            
            Private columnCRGainsExchg As DataColumn
            
            Private columnValGains As DataColumn
            
            Private columnCheckValReturn As DataColumn
            
            Private columnRatio As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnValueYTM As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnDRAccruedInt As DataColumn
            
            Private columnCRAccruedInt As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnDRAmortAccre As DataColumn
            
            Private columnCRAmortAccre As DataColumn
            
            Private columnDiminution As DataColumn
            
            Private columnDRDiminution As DataColumn
            
            Private columnCRDiminution As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnqIntSector As DataColumn
            
            Private columnqRank As DataColumn
            
            Private columnBoard As DataColumn
            
            Private columnCloseCycle As DataColumn
            
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnBndCalc_c As DataColumn
            
            Private columnExFaceValue As DataColumn
            
            Private columnExPreAcq As DataColumn
            
            Private columnExPreAcqSC As DataColumn
            
            Private columnPreAcqSC As DataColumn
            
            Private columnTestValue As DataColumn
            
            Private columnvaHedgeTagKey As DataColumn
            
            Private columniMultiEvtFlag As DataColumn
            
            Private columnfPriceMultiple As DataColumn
            
            Private columnfRefPrice As DataColumn
            
            Private columniDelta As DataColumn
            
            Private columnValFlag As DataColumn
            
            Private columnDuration As DataColumn
            
            Private columnMaturityProfit As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnqCurrencyPair As DataColumn
            
            Private columnqDerType As DataColumn
            
            Private columnFixingPrice As DataColumn
            
            Private columniCalcMethod As DataColumn
            
            Private columnValCode As DataColumn
            
            Private columnReferenceNo As DataColumn
            
            Private columnqVoucherID As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass so the table is in initialization mode
                ' while its columns and constraints are being defined.
                MyBase.New
                Me.TableName = "pvLorvoVexPositionMstHstGetFWDHoldingForMaturity"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' Copies only table-level settings from another table, not its columns or rows.
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source table's DataSet, so values that match the DataSet stay inherited.
                ' table.DataSet must not be Nothing, because it is read unconditionally.
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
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
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then binds the typed fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors return the stored DataColumn objects for use in lookups,
            ''' expressions or column-based access on rows. None of them creates a column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    Return Me.columnHistoryDate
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
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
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
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    Return Me.columnMarketValueDate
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
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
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
            
            ''' <summary>
            ''' Like the other accessors, this one reads the field directly, so it returns the
            ''' column of this table instance only.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    Return Me.columnParcelID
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
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' A column reference held by a caller belongs to the table it was read from. After
            ''' Clone, the accessors of the copy must be read again to get the copy's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
