' Defines two strongly typed tables inside the DsProGenBo DataSet, each handing out its own row
' type and exposing its columns through fields and properties. The first table holds one required
' string column, qFundCode, of at most 15 characters. Its row events are passed on as typed
' events. Its GetTypedTableSchema builds the XML schema type for the table and registers the
' DataSet schema in the caller's schema set, once per identical copy. The second table's
' constructors set up table-level settings, and its properties return its column fields and rows
' by index. In both tables, InitClass creates the columns when a table is built from scratch, and
' InitVars binds the column fields by name after a clone or deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after a row change is done, and only when at least one
            ''' handler is attached; the arguments carry the typed row and the DataRowAction, such
            ''' as Add or Change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChanged As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still
            ''' read its current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeleting As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row is marked deleted; reading current values
            ''' from the row at that point throws, so handlers should use the original version.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeleted As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow(ByVal row As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow(ByVal qFundCode As String) As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
                Dim rowpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
                ' ItemArray maps array positions to column ordinals, so this one-element array
                ' fills qFundCode, the table's only column.
                Dim columnValuesArray() As Object = New Object() {qFundCode}
                rowpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow.ItemArray = columnValuesArray
                ' Adding runs OnRowChanging and then OnRowChanged with DataRowAction.Add, so the
                ' typed Changed event fires before this method returns.
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
                Return rowpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema but not the rows, and gets its new instance
                ' through CreateInstance, so the result can be cast to this typed table.
                Dim cln As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable)
                ' InitVars looks the column up by name in the clone's own Columns collection, so
                ' the clone's field points at the clone's column and not at this table's.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Lets base DataTable operations that build a fresh table of the same kind, such
                ' as Clone, produce this typed class instead of a plain DataTable.
                Return New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The string indexer of DataColumnCollection returns Nothing for an unknown name,
                ' so a table without a qFundCode column leaves the field Nothing rather than
                ' throwing here.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Mapped as an XML element, so WriteXml writes the code as a child element of each
                ' row. The name here must match the one InitVars looks up.
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' Set after the column is added and before any rows exist, so every later row must
                ' supply a code before it can be added.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow() As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
                ' Returns a detached row with DataRowState.Detached; it is in Rows only after it
                ' is passed to the Add method above.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' NewRow calls this hook, which is why the CType casts in the Add and New methods
                ' succeed.
                Return New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class it holds, for example when it builds typed
                ' arrays of rows.
                Return GetType(pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so ordinary RowChanged handlers see the change before
                ' the typed event's handlers do.
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing when no handler is attached;
                ' the check skips building the arguments object in that case.
                If (Not (Me.pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChanged(Me, New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' An exception thrown by a RowChanging or typed Changing handler propagates out of
                ' the call that changes the row, which stops that change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChanging(Me, New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The row passed on is already in the Deleted state; only its original values can
                ' be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeleted(Me, New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Fires during Delete, or during Remove through the delete step Remove performs,
                ' while the row's values are still readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeleting(Me, New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow(ByVal row As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
                ' Rows.Remove deletes the row and accepts the change at once, so no pending
                ' deletion remains for a later update to send to a database. Calling Delete on the
                ' row instead keeps it as Deleted.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Serves as the XmlSchemaProvider method: it returns a complex type describing the
                ' wire shape of the table and makes sure the DataSet schema is present in xs.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is needed only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for maxOccurs unbounded, so the sequence starts with any
                ' number of XML Schema elements, including none.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' With minOccurs 1 and the default maxOccurs 1, exactly one DiffGram element must
                ' follow the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the namespace attribute to the DataSet namespace ties the serialized
                ' table to the DataSet schema added below.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Fixed to the table class name, so readers of the schema can tell which typed
                ' table the element stands for.
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds schemas for the DataSet
                ' target namespace; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1, and each candidate in turn is
                        ' written to s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate; without it, each schema's bytes
                            ' would be appended after the previous one's and no comparison would
                            ' match.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Checking lengths first skips the byte loop for schemas that cannot
                            ' be identical.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams on every test, including the
                                ' failing one. If two 500-byte schemas first differ at byte 120,
                                ' s1.Position ends at 121 and the loop moves on to the next
                                ' schema. If all bytes match, Position reaches 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched, so an
                                ' identical schema is already registered and adding it again is
                                ' skipped.
                                If (s1.Position = s1.Length) Then
                                    ' Returning from inside Try still runs the Finally block, so
                                    ' both streams are closed on this path too.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try block, the early return, the end of the
                        ' search and any exception from Write, so both memory streams are always
                        ' released.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no registered schema matched byte for
                ' byte; the current DataSet schema is then added next to any others.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionTrnCheckTranDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexPositionTrnCheckTranRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnCheckTran"
                ' InitClass runs between BeginInit and EndInit, so column setup that depends on
                ' other columns is deferred until all columns exist.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's values, so the new table keeps inheriting the defaults it would get
                ' from a DataSet. table.DataSet must not be Nothing here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings, so two CultureInfo objects
                ' for the same culture count as equal and nothing is copied.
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
                ' The base constructor restores the columns and rows from the serialized data, so
                ' InitVars only has to bind the column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PercColumn() As System.Data.DataColumn
                Get
                    ' Like the other column properties below, this returns the field that
                    ' InitClass or InitVars set; it is Nothing until one of them has run, or when
                    ' the table has no column of that name.
                    Return Me.columnPerc
                End Get
            End Property
            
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
            Public ReadOnly Property qProductTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqProductType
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
            Public ReadOnly Property RemarksColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRemarks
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
            Public ReadOnly Property AccDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranPrice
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
            Public ReadOnly Property UnitFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketpriceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMarketprice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketvalueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMarketvalue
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
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows still includes rows marked Deleted until their changes are accepted, so
                    ' this count can be higher than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnCheckTranRow
                Get
                    ' The index is zero-based and must be below Count; an out-of-range index makes
                    ' the Rows indexer throw. Rows marked Deleted are returned too.
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnCheckTranRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
