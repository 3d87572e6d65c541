' Defines a typed DataSet with two strongly typed tables: a holding-check table of a fund code
' plus seven decimal figures, and an unsettled-transaction table whose columns are cached in
' fields and exposed through read-only properties. Rows are created through NewRow, which calls
' NewRowFromBuilder to produce typed rows, so the casts in the add and new-row helpers succeed.
' The cached column fields are filled by InitClass when a table is built and by InitVars after
' cloning or deserialization. The overridden row-event hooks pass each base DataTable event on as
' a typed event. GetTypedTableSchema supplies the XML schema used for serialization and adds the
' DataSet's schema to the shared schema set only when a byte-identical copy is not already there.
Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_BoHoldingCheckDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_BoHoldingCheckRow)
            
            ''' <summary>
            ''' The typed row events are raised from the OnRow overrides below, each after the
            ''' matching base event, and carry the row already cast to sp_BoHoldingCheckRow together
            ''' with the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowChanged As sp_BoHoldingCheckRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowDeleting As sp_BoHoldingCheckRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row has been deleted, so handlers see the row in the Deleted state,
            ''' where reading its current values throws a DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowDeleted As sp_BoHoldingCheckRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_BoHoldingCheckRow(ByVal row As sp_BoHoldingCheckRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_BoHoldingCheckRow(ByVal FundCode As String, ByVal BFUnitFaceValue As Decimal, ByVal CurUnitFaceValue As Decimal, ByVal TranUnitFaceValue As Decimal, ByVal BFCost As Decimal, ByVal CurCost As Decimal, ByVal TranCost As Decimal, ByVal Check As Decimal) As sp_BoHoldingCheckRow
                ' NewRow goes through NewRowFromBuilder, which builds an sp_BoHoldingCheckRow, so
                ' this cast cannot fail.
                Dim rowsp_BoHoldingCheckRow As sp_BoHoldingCheckRow = CType(Me.NewRow,sp_BoHoldingCheckRow)
                ' ItemArray assigns by position, so the order here must match the column order
                ' built in InitClass; for example, passing ("F1", 1, 2, 3, 4, 5, 6, 0) stores "F1"
                ' in FundCode, 1 in BFUnitFaceValue and 0 in Check.
                Dim columnValuesArray() As Object = New Object() {FundCode, BFUnitFaceValue, CurUnitFaceValue, TranUnitFaceValue, BFCost, CurCost, TranCost, Check}
                ' The values are set before the row is added, so a FundCode longer than 15
                ' characters is rejected here by MaxLength and the table is left unchanged.
                rowsp_BoHoldingCheckRow.ItemArray = columnValuesArray
                ' Adding the row raises the add-time RowChanging and RowChanged events and
                ' therefore the typed events below.
                Me.Rows.Add(rowsp_BoHoldingCheckRow)
                Return rowsp_BoHoldingCheckRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new instance made by CreateInstance;
                ' InitVars then reloads the column fields from the clone's own Columns collection
                ' so its typed accessors refer to the clone's columns.
                Dim cln As sp_BoHoldingCheckDataTable = CType(MyBase.Clone,sp_BoHoldingCheckDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone and Copy create this typed class instead of a plain
                ' DataTable.
                Return New sp_BoHoldingCheckDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnFundCode = MyBase.Columns("FundCode")
                Me.columnBFUnitFaceValue = MyBase.Columns("BFUnitFaceValue")
                Me.columnCurUnitFaceValue = MyBase.Columns("CurUnitFaceValue")
                Me.columnTranUnitFaceValue = MyBase.Columns("TranUnitFaceValue")
                Me.columnBFCost = MyBase.Columns("BFCost")
                Me.columnCurCost = MyBase.Columns("CurCost")
                Me.columnTranCost = MyBase.Columns("TranCost")
                Me.columnCheck = MyBase.Columns("Check")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, which fixes the ordinal positions that
                ' Addsp_BoHoldingCheckRow relies on; MappingType.Element writes each value as a
                ' child element in XML.
                Me.columnFundCode = New Global.System.Data.DataColumn("FundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCode)
                Me.columnBFUnitFaceValue = New Global.System.Data.DataColumn("BFUnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFUnitFaceValue)
                Me.columnCurUnitFaceValue = New Global.System.Data.DataColumn("CurUnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurUnitFaceValue)
                Me.columnTranUnitFaceValue = New Global.System.Data.DataColumn("TranUnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranUnitFaceValue)
                Me.columnBFCost = New Global.System.Data.DataColumn("BFCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFCost)
                Me.columnCurCost = New Global.System.Data.DataColumn("CurCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurCost)
                Me.columnTranCost = New Global.System.Data.DataColumn("TranCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranCost)
                Me.columnCheck = New Global.System.Data.DataColumn("Check", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheck)
                ' FundCode is the only column with a length limit, and assigning a longer string
                ' throws an ArgumentException. The decimal columns have no length limit.
                Me.columnFundCode.MaxLength = 15
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_BoHoldingCheckRow() As sp_BoHoldingCheckRow
                ' A typed wrapper over NewRow; the row is detached until it is passed to
                ' Addsp_BoHoldingCheckRow or Rows.Add.
                Return CType(Me.NewRow,sp_BoHoldingCheckRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this factory, which is what makes every row in this table
                ' an sp_BoHoldingCheckRow.
                Return New sp_BoHoldingCheckRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base table, which uses it when it creates
                ' arrays of rows.
                Return GetType(sp_BoHoldingCheckRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers on the plain RowChanged event see the
                ' change before the typed handlers do. The check on the hidden event field skips
                ' building the event arguments when no typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_BoHoldingCheckRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowChanged(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before a proposed change is applied; an exception from a handler
                ' propagates to the code that changed the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_BoHoldingCheckRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowChanging(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Follows the same pattern as OnRowChanged, with the base RowDeleted event raised
                ' first.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_BoHoldingCheckRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowDeleted(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised while the row is still readable, before the deletion takes effect; this
                ' is the last point at which handlers can read its current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_BoHoldingCheckRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowDeleting(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_BoHoldingCheckRow(ByVal row As sp_BoHoldingCheckRow)
                ' Remove takes the row out at once instead of leaving it in the Deleted state, so
                ' the table keeps no deleted row for a data adapter to send as a delete.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This DataSet instance is used only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Setting MaxOccurs to Decimal.MaxValue is how the schema object model expresses
                ' an unbounded count.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' A MinOccurs of 1 makes the diffgram element mandatory; it has no MaxOccurs
                ' setting, so it keeps the default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_BoHoldingCheckDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds schemas for the same target namespace is each
                ' one written out and compared with this DataSet's schema. A match returns early
                ' without adding, so repeated calls with the same set do not register a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet's schema is written once into s1, and each candidate schema
                        ' is written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from a longer earlier
                            ' candidate out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths rule out a match cheaply, before any bytes are
                            ' read.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per pass, and the loop stops when
                                ' a pair differs or s1 runs out; the position check that follows
                                ' treats reaching the end of s1 as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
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
                ' Reached when no existing schema for the namespace compared equal, or when the
                ' namespace was absent, so this DataSet's schema is registered before the type is
                ' returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
            
            ''' <summary>
            ''' Cached column references, assigned by InitClass in the default constructor and by
            ''' InitVars in the deserialization constructor. The typed accessors read these fields
            ''' without any name lookup.
            ''' </summary>
            Private columnqEventTrxID As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnSettleID As Global.System.Data.DataColumn
            
            Private columnSettleGroup As Global.System.Data.DataColumn
            
            Private columnMasterBuyID As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCDSAcc As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TradeDate through RevDate are the date columns; like every field here, each holds a
            ''' reference to the column object itself.
            ''' </summary>
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnPayDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnAccDate As Global.System.Data.DataColumn
            
            Private columnRevDate As Global.System.Data.DataColumn
            
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnTranPrice As Global.System.Data.DataColumn
            
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' InitClass runs between BeginInit and EndInit, so the table is in initialization
                ' mode while its columns are added, and only leaves that mode once the schema is
                ' complete.
                MyBase.New
                ' The table name must be set before the table joins a DataSet, because DataSets
                ' look tables up by name, and it also becomes the element name in XML.
                Me.TableName = "pv_LorvoVexPositionTrnSelectUnSettleTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source DataSet's values, so that otherwise the typed table keeps inheriting them
                ' from whatever DataSet it joins.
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
                ' Prefix and MinimumCapacity are always copied, because they have no DataSet-level
                ' value to inherit from.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the schema and data from the serialization stream,
                ' and InitVars then binds the cached fields to the restored columns. Without that
                ' step every column property here would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the cached column object, so callers can pass it to a
            ''' row indexer or a DataView without a string lookup.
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
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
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
            Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleGroup
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MasterBuyIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMasterBuyID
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
            Public ReadOnly Property qCDSAccColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCDSAcc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    ' The property returns the table's own column object, not a copy, so changing
                    ' properties on the returned DataColumn changes this table's schema.
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RevDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRevDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' TranPriceColumn follows the same pattern; the column's data type is whatever
                    ' InitClass or the restored schema gave it, since the property only returns
                    ' the cached reference.
                    Return Me.columnTranPrice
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
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    ' As with the other accessors, the result is Nothing until InitClass or
                    ' InitVars has set the field, for example on an instance whose columns have
                    ' not yet been bound.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
