' Defines part of the typed DsProGenUp data set: the schema hook for the
' sp_BoGenerateValGainsDataTable table and the complete spChangeSettlementDateDataTable, a table
' of ten fixed, non-null columns keyed by qEventTrxID. The table's parameterless constructor
' builds its columns and constraints in InitClass. Cloning and deserialisation get their columns
' from the base DataTable and then call InitVars to point the private column fields at them by
' name. Rows are produced through NewRowFromBuilder, so the typed indexer, Find and the four typed
' row events can cast to spChangeSettlementDateRow. For XmlSerializer, both GetTypedTableSchema
' methods describe the table as a DiffGram payload and make sure the data set's own schema is
' registered in the caller's schema set.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits System.Data.DataSet
        
        Partial Public Class sp_BoGenerateValGainsDataTable
            Inherits System.Data.TypedTableBase(Of sp_BoGenerateValGainsRow)
            
            ''' <summary>
            ''' Builds the XML schema type that XmlSerializer uses for this table: a sequence
            ''' allowing any number of elements from the XML Schema namespace followed by at least
            ''' one DiffGram element, both validated laxly, plus fixed attributes naming the data
            ''' set namespace and the table type. It also registers the data set's schema in xs
            ''' unless an identical copy is already there, and returns the same type object either
            ''' way.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenUp is created only to read its Namespace and its serializable
                ' schema; it holds no data.
                Dim ds As DsProGenUp = New DsProGenUp()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue on MaxOccurs is how the schema object model expresses an
                ' unbounded occurrence, so any count of schema elements, including none, may come
                ' before the DiffGram content.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs of 1 requires at least one DiffGram element after the optional schema
                ' elements; MaxOccurs is left at its default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed values tie the serialised payload to this data set's namespace and to
                ' this table type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_BoGenerateValGainsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The duplicate check is needed only when xs already holds schemas for the same
                ' target namespace; otherwise the schema is added straight away at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Each candidate is compared with the data set schema by writing both to
                        ' memory and comparing the bytes, so equality means identical serialised
                        ' text, not just the same namespace.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before every candidate so bytes left from a
                            ' previous, longer schema cannot stay behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths rule a candidate out without reading any bytes;
                            ' equal lengths lead to a byte-by-byte scan from the start of both
                            ' streams.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' AndAlso stops reading once s1 is exhausted, so ReadByte is not
                                ' called past the end, and each comparison advances both streams
                                ' by one byte. For two 10-byte streams that differ at the third
                                ' byte, the loop stops with s1.Position at 3, which is not 10, so
                                ' that candidate is skipped.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the scan found no difference, so
                                ' the identical schema is already registered and the method
                                ' returns without adding a second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed whether the scan returns early, runs out of
                        ' candidates, or a Write call throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the target namespace or when none of its
                ' schemas matched byte for byte; in both cases the data set schema is added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spChangeSettlementDateDataTable
            Inherits System.Data.TypedTableBase(Of spChangeSettlementDateRow)
            
            ''' <summary>
            ''' Private references to the ten columns. InitClass sets them when the table is built
            ''' and InitVars sets them after cloning or deserialisation. The typed column properties
            ''' and the row accessors read them, so they must point at columns that are actually in
            ''' this table's Columns collection.
            ''' </summary>
            Private columnqEventTrxID As System.Data.DataColumn
            
            Private columnqTrnCode As System.Data.DataColumn
            
            Private columnSCNetProceed As System.Data.DataColumn
            
            Private columnTradeDate As System.Data.DataColumn
            
            Private columnPayDate As System.Data.DataColumn
            
            Private columnSettCurrency As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnAccDate As System.Data.DataColumn
            
            Private columnSettleID As System.Data.DataColumn
            
            ''' <summary>
            ''' Builds a new empty table named spChangeSettlementDate; InitClass runs between
            ''' BeginInit and EndInit so its columns and the primary-key constraint are set up as
            ''' one initialisation step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spChangeSettlementDate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing DataTable without copying its columns
            ''' or rows. The source table must belong to a data set, because its DataSet settings
            ''' are read for comparison. Prefix and MinimumCapacity are copied unconditionally.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are taken over only where the source table
                ' differs from its data set; otherwise this table keeps its own values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than as objects.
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
            ''' Each column property returns the field bound by InitClass or InitVars; the field is
            ''' Nothing only if a column with that name is absent from Columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettleID
                End Get
            End Property
            
            ''' <summary>
            ''' Number of entries in Rows, which includes rows marked deleted until their changes
            ''' are accepted; Browsable(False) hides it from property grids.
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
            ''' Casts the row at index to the typed row. An out-of-range index fails inside Rows,
            ''' and the cast holds for rows this table creates, because they come from
            ''' NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spChangeSettlementDateRow
                Get
                    Return CType(Me.Rows(index),spChangeSettlementDateRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised from the OnRow overrides below
            ''' with the row already cast.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spChangeSettlementDateRowChanging As spChangeSettlementDateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spChangeSettlementDateRowChanged As spChangeSettlementDateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spChangeSettlementDateRowDeleting As spChangeSettlementDateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spChangeSettlementDateRowDeleted As spChangeSettlementDateRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built earlier with NewspChangeSettlementDateRow; the non-null, length and
            ''' unique rules from InitClass are checked as the row enters the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspChangeSettlementDateRow(ByVal row As spChangeSettlementDateRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. The values go into ItemArray by position,
            ''' so their order must match the column order in InitClass. A qEventTrxID already in
            ''' the table makes the add fail on the unique constraint, and a string longer than its
            ''' column's MaxLength, such as a four-character SettCurrency, is rejected.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspChangeSettlementDateRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal SCNetProceed As Decimal, ByVal TradeDate As Date, ByVal PayDate As Date, ByVal SettCurrency As String, ByVal qStockCode As String, ByVal qFundCode As String, ByVal AccDate As Date, ByVal SettleID As String) As spChangeSettlementDateRow
                Dim rowspChangeSettlementDateRow As spChangeSettlementDateRow = CType(Me.NewRow,spChangeSettlementDateRow)
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, SCNetProceed, TradeDate, PayDate, SettCurrency, qStockCode, qFundCode, AccDate, SettleID}
                rowspChangeSettlementDateRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspChangeSettlementDateRow)
                Return rowspChangeSettlementDateRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by primary key. Rows.Find works only because InitClass declares
            ''' qEventTrxID the primary key, and it returns Nothing when no row has that value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As spChangeSettlementDateRow
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),spChangeSettlementDateRow)
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance and copies the schema;
            ''' InitVars then binds the copy's column fields to the copy's own columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As spChangeSettlementDateDataTable = CType(MyBase.Clone,spChangeSettlementDateDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base methods such as Clone produce this typed table instead of a plain
            ''' DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New spChangeSettlementDateDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name. If a column were renamed in InitClass without the
            ''' matching name here, its field would be Nothing after cloning or deserialisation.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnSettleID = MyBase.Columns("SettleID")
            End Sub
            
            ''' <summary>
            ''' Adds the ten columns in the order that the ItemArray in AddspChangeSettlementDateRow
            ''' relies on, then sets the key and the per-column limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqEventTrxID = New System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New System.Data.DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnSCNetProceed = New System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnTradeDate = New System.Data.DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnPayDate = New System.Data.DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnSettCurrency = New System.Data.DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnAccDate = New System.Data.DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnSettleID = New System.Data.DataColumn("SettleID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                ' The true argument makes Constraint1 the primary key over qEventTrxID, which
                ' FindByqEventTrxID needs; a duplicate value in that column violates it.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                ' All ten columns reject DBNull, so adding a row that lacks a value in any of them
                ' fails. String lengths are capped; for example qTrnCode is limited to 2 and
                ' SettCurrency to 3 characters, and a longer value is refused when it is assigned.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnSCNetProceed.AllowDBNull = false
                Me.columnTradeDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnAccDate.AllowDBNull = false
                Me.columnSettleID.AllowDBNull = false
                Me.columnSettleID.MaxLength = 19
            End Sub
            
            ''' <summary>
            ''' Returns an empty typed row with this table's schema that is not yet in Rows; fill
            ''' it, then pass it to AddspChangeSettlementDateRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspChangeSettlementDateRow() As spChangeSettlementDateRow
                Return CType(Me.NewRow,spChangeSettlementDateRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, so each row this table creates is a
            ''' spChangeSettlementDateRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New spChangeSettlementDateRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it needs the row
            ''' type, for example when building row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spChangeSettlementDateRow)
            End Function
            
            ''' <summary>
            ''' Base handling runs first. The typed Changed event then fires only when a handler is
            ''' attached, which is checked through the event's backing field, and it carries the
            ''' cast row with the same action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spChangeSettlementDateRowChangedEvent) Is Nothing) Then
                    RaiseEvent spChangeSettlementDateRowChanged(Me, New spChangeSettlementDateRowChangeEvent(CType(e.Row,spChangeSettlementDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for Changing, which fires before the change is committed to the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spChangeSettlementDateRowChangingEvent) Is Nothing) Then
                    RaiseEvent spChangeSettlementDateRowChanging(Me, New spChangeSettlementDateRowChangeEvent(CType(e.Row,spChangeSettlementDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for Deleted, raised after the row has been marked deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spChangeSettlementDateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spChangeSettlementDateRowDeleted(Me, New spChangeSettlementDateRowChangeEvent(CType(e.Row,spChangeSettlementDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for Deleting, raised before the row is marked deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spChangeSettlementDateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spChangeSettlementDateRowDeleting(Me, New spChangeSettlementDateRowChangeEvent(CType(e.Row,spChangeSettlementDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from Rows entirely instead of only marking it deleted, so it does
            ''' not remain in the table as a pending deletion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespChangeSettlementDateRow(ByVal row As spChangeSettlementDateRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' The XmlSchemaProvider attribute on this class names this method, so XmlSerializer
            ''' calls it for the table's schema. It builds the same DiffGram type and performs the
            ''' same registration check as the sp_BoGenerateValGainsDataTable version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenUp = New DsProGenUp()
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
                ' This fixed value is the only difference from the other table's schema method;
                ' here it is this class's name.
                attribute2.FixedValue = "spChangeSettlementDateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Example: a candidate schema that writes 200 bytes, compared with a
                            ' data set schema of 180 bytes, is skipped at once without any
                            ' scanning.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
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
                ' When no identical schema is found, the data set schema is added even if xs
                ' already holds other schemas for the same target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
