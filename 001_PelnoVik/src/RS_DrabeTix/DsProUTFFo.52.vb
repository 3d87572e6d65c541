' Defines two strongly typed DataTable classes nested in the DsProUTFFo DataSet: one table with a
' single read-only, 500-character Message column, and a wide table whose many columns describe a
' matching-process result. Each table keeps a private DataColumn field per column. Those fields
' are filled either by InitClass, which builds the columns, or by InitVars, which looks up
' existing columns by name after Clone or deserialization. Row change and delete notifications
' from the base DataTable are re-raised as typed events only when a handler is attached. The
' shared GetTypedTableSchema describes a table to XML serialization and adds the DataSet's schema
' to the caller's schema set unless a byte-for-byte equal copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spUpdateUTFOrderIDByTrnIDDataTable
            Inherits Global.System.Data.TypedTableBase(Of spUpdateUTFOrderIDByTrnIDRow)
            
            ''' <summary>
            ''' Four typed row events follow. The Changing and Deleting events fire before the base
            ''' table applies the change, and the Changed and Deleted events fire after it. Each
            ''' passes a spUpdateUTFOrderIDByTrnIDRowChangeEvent carrying the row cast to the typed
            ''' class and the DataRowAction reported by the base table.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateUTFOrderIDByTrnIDRowChanging As spUpdateUTFOrderIDByTrnIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateUTFOrderIDByTrnIDRowChanged As spUpdateUTFOrderIDByTrnIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateUTFOrderIDByTrnIDRowDeleting As spUpdateUTFOrderIDByTrnIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateUTFOrderIDByTrnIDRowDeleted As spUpdateUTFOrderIDByTrnIDRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was already built, normally one from
            ''' NewspUpdateUTFOrderIDByTrnIDRow. DataRowCollection.Add throws if the row already
            ''' belongs to a table, so a row taken from another table must be copied first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspUpdateUTFOrderIDByTrnIDRow(ByVal row As spUpdateUTFOrderIDByTrnIDRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspUpdateUTFOrderIDByTrnIDRow(ByVal Message As String) As spUpdateUTFOrderIDByTrnIDRow
                Dim rowspUpdateUTFOrderIDByTrnIDRow As spUpdateUTFOrderIDByTrnIDRow = CType(Me.NewRow,spUpdateUTFOrderIDByTrnIDRow)
                ' ItemArray maps values to columns by position, so the single element lands in the
                ' table's only column, Message.
                Dim columnValuesArray() As Object = New Object() {Message}
                rowspUpdateUTFOrderIDByTrnIDRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspUpdateUTFOrderIDByTrnIDRow)
                Return rowspUpdateUTFOrderIDByTrnIDRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the column definitions into a new instance made by
            ''' CreateInstance, but it does not set the typed column fields. InitVars points them at
            ''' the copy's own columns so that the clone's column properties do not refer to the
            ''' original table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spUpdateUTFOrderIDByTrnIDDataTable = CType(MyBase.Clone,spUpdateUTFOrderIDByTrnIDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base Clone and Copy so that they produce this typed class instead of a
            ''' plain DataTable, which keeps the cast in Clone valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spUpdateUTFOrderIDByTrnIDDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the field to a column that already exists, found by name. If no column is
            ''' named "Message", the collection indexer returns Nothing and the field stays Nothing,
            ''' so code that reads the column property would fail later rather than here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnMessage = MyBase.Columns("Message")
            End Sub
            
            ''' <summary>
            ''' Creates the table's one column. MappingType.Element writes Message as a child
            ''' element in XML. Because ReadOnly is set, existing rows cannot be edited through that
            ''' column. MaxLength 500 makes the column reject string values longer than 500
            ''' characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnMessage = New Global.System.Data.DataColumn("Message", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 500
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It is not in Rows until it is
            ''' passed to AddspUpdateUTFOrderIDByTrnIDRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspUpdateUTFOrderIDByTrnIDRow() As spUpdateUTFOrderIDByTrnIDRow
                Return CType(Me.NewRow,spUpdateUTFOrderIDByTrnIDRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this factory, so every row the table creates is a
            ''' spUpdateUTFOrderIDByTrnIDRow. The casts in the Add overload and in
            ''' NewspUpdateUTFOrderIDByTrnIDRow rely on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spUpdateUTFOrderIDByTrnIDRow(builder)
            End Function
            
            ''' <summary>
            ''' Gives the base table the typed row class, which it uses when it creates arrays of
            ''' rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spUpdateUTFOrderIDByTrnIDRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handler first so that untyped RowChanged subscribers are notified
            ''' before the typed event. The hidden ...Event field is Nothing when no handler is
            ''' attached, so the check skips building the typed event arguments.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spUpdateUTFOrderIDByTrnIDRowChangedEvent) Is Nothing) Then
                    RaiseEvent spUpdateUTFOrderIDByTrnIDRowChanged(Me, New spUpdateUTFOrderIDByTrnIDRowChangeEvent(CType(e.Row,spUpdateUTFOrderIDByTrnIDRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged but raised before the change is applied. Untyped
                ' RowChanging handlers see the change before typed ones do.
                MyBase.OnRowChanging(e)
                If (Not (Me.spUpdateUTFOrderIDByTrnIDRowChangingEvent) Is Nothing) Then
                    RaiseEvent spUpdateUTFOrderIDByTrnIDRowChanging(Me, New spUpdateUTFOrderIDByTrnIDRowChangeEvent(CType(e.Row,spUpdateUTFOrderIDByTrnIDRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after the row is marked Deleted. Typed subscribers still get the row
                ' object and an Action of Delete.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spUpdateUTFOrderIDByTrnIDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spUpdateUTFOrderIDByTrnIDRowDeleted(Me, New spUpdateUTFOrderIDByTrnIDRowChangeEvent(CType(e.Row,spUpdateUTFOrderIDByTrnIDRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row's state becomes Deleted, after the base table's own
                ' RowDeleting handlers have run.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spUpdateUTFOrderIDByTrnIDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spUpdateUTFOrderIDByTrnIDRowDeleting(Me, New spUpdateUTFOrderIDByTrnIDRowChangeEvent(CType(e.Row,spUpdateUTFOrderIDByTrnIDRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespUpdateUTFOrderIDByTrnIDRow(ByVal row As spUpdateUTFOrderIDByTrnIDRow)
                ' DataRowCollection.Remove deletes the row and then accepts that change, so the
                ' row leaves the table with no pending delete for an adapter to send. Calling
                ' Delete on the row instead leaves it in Rows, marked Deleted.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace for the fixed attribute and
                ' the schema to register.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates the matched elements only when a schema for them is
                ' available and accepts them otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spUpdateUTFOrderIDByTrnIDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's schema is what the typed table elements depend on. Adding it twice
                ' under the same target namespace would leave duplicate definitions in the set,
                ' which is why the comparison below runs first.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only when the set already holds at least one schema with the
                ' same target namespace. Otherwise control falls through to the Add call.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is serialized once into s1. Each existing schema in
                        ' that namespace is then serialized into s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one buffer be reused for every schema in the loop
                            ' without leftover bytes from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot be equal, so the byte walk runs
                            ' only when the lengths agree.
                            If (s1.Length = s2.Length) Then
                                ' Both positions are rewound because Write left them at the end of
                                ' each stream.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the end of
                                ' s1 or at a byte pair that differs. For two equal 4-byte streams
                                ' the loop runs four times and leaves s1.Position at 4.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The set already has
                                ' this schema, so the type is returned without adding it. With a
                                ' difference at the second of four bytes, Position is 2, and the
                                ' next schema is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when the set had no schema for the namespace or none of
                ' them matched, so the DataSet schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spUTFMatchingProcessDataTable
            Inherits Global.System.Data.TypedTableBase(Of spUTFMatchingProcessRow)
            
            ''' <summary>
            ''' Backing fields for the ...Column properties, one per column of the matching-process
            ''' table. They are set when the table is built or rebound through InitVars and are
            ''' Nothing until then.
            ''' </summary>
            Private columnqUTFTrnID As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnTranUnit As Global.System.Data.DataColumn
            
            Private columnGrossProceed As Global.System.Data.DataColumn
            
            Private columnNetProceed As Global.System.Data.DataColumn
            
            Private columnNetInvAmt As Global.System.Data.DataColumn
            
            Private columnUpfrontRate As Global.System.Data.DataColumn
            
            Private columnUpfrontCharge As Global.System.Data.DataColumn
            
            Private columnUpfrontRebate As Global.System.Data.DataColumn
            
            Private columnBankCharges As Global.System.Data.DataColumn
            
            Private columnGSTAmount As Global.System.Data.DataColumn
            
            Private columnCpgUpFrAmt As Global.System.Data.DataColumn
            
            Private columnBaseCommAmt As Global.System.Data.DataColumn
            
            Private columnBaseCommRate As Global.System.Data.DataColumn
            
            Private columnCommAdj As Global.System.Data.DataColumn
            
            Private columnCpgCommAmt As Global.System.Data.DataColumn
            
            Private columnTranPrice As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnServiceFee As Global.System.Data.DataColumn
            
            Private columnPRSSplit As Global.System.Data.DataColumn
            
            Private columnPRSOriUTFID As Global.System.Data.DataColumn
            
            Private columnPRSAccType As Global.System.Data.DataColumn
            
            Private columnSettleCurrency As Global.System.Data.DataColumn
            
            Private columnUnitRounding As Global.System.Data.DataColumn
            
            Private columnqCampaignCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table with its fixed name. BeginInit and EndInit bracket InitClass
            ''' so that the table defers part of its column setup until all the columns have been
            ''' added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spUTFMatchingProcess"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings. A table whose locale has the
                ' same name as its DataSet's locale therefore keeps the default.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level value to inherit, so they are
                ' always copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property below returns its backing field as it stands. Code can use
            ''' these properties to read rows by column object or to change column settings, but the
            ''' result is Nothing if the table was never built or rebound.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFTrnID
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
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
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
            Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleDate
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
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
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
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' TranUnitColumn and the amount and rate columns after it are reached only through
            ''' these properties. The rows of this table expose them as typed members.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetInvAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetInvAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontChargeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontCharge
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRebateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontRebate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankChargesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankCharges
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommAdjColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCommAdj
                End Get
            End Property
            
            ''' <summary>
            ''' Last column accessor here. Like the others, it refers to the column of this table
            ''' instance, so after Clone the accessors of the copy refer to the copy's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgCommAmt
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
