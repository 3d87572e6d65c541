' Defines two strongly typed DataTables nested in the DsProBndBo DataSet. Both hold per-parcel
' rows keyed by history date, fund code, stock code and parcel ID, with unit face value, cost and
' market value columns; one adds a decimal diminution amount and the other a string test result.
' Rows are made through NewRow, which the base DataTable routes to NewRowFromBuilder so each row
' is the typed row class, then filled by position through ItemArray and appended to Rows. Column
' fields are built by InitClass or rebound by name in InitVars after cloning or deserialization.
' Base change and delete notifications are rewrapped as typed events, and GetTypedTableSchema
' supplies the XML schema used when the table is serialized on its own.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_GarleNo
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class ECLDiminutionReportDataTable
            Inherits TypedTableBase(Of ECLDiminutionReportRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base handlers run, and only when at least one
            ''' handler is attached; handlers see the row before it is marked deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ECLDiminutionReportRowDeleting As ECLDiminutionReportRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row's state is already Deleted, so handlers
            ''' reading current values of that row will fail.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ECLDiminutionReportRowDeleted As ECLDiminutionReportRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddECLDiminutionReportRow(ByVal row As ECLDiminutionReportRow)
                ' Adding runs the table's constraints, so a row with DBNull in any column marked
                ' AllowDBNull false is rejected here, and a row that already belongs to a table
                ' cannot be added.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddECLDiminutionReportRow(ByVal HistoryDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostFC As Decimal, ByVal MarketValueFC As Decimal, ByVal Diminution As Decimal, ByVal StockName As String) As ECLDiminutionReportRow
                ' NewRow returns a detached row built through NewRowFromBuilder, which is why the
                ' cast to the typed row always succeeds.
                Dim rowECLDiminutionReportRow As ECLDiminutionReportRow = CType(Me.NewRow,ECLDiminutionReportRow)
                ' Values are matched to columns by position, so this order must follow the column
                ' order created in InitClass; swapping two arguments or two columns would put
                ' values in the wrong column or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostFC, MarketValueFC, Diminution, StockName}
                ' Assigning ItemArray converts each value to its column type and checks string
                ' lengths, for example a 16-character fund code exceeds the 15-character limit and
                ' is refused before the row reaches the table.
                rowECLDiminutionReportRow.ItemArray = columnValuesArray
                ' The row only becomes part of the table here; the null checks for required
                ' columns happen at this point.
                Me.Rows.Add(rowECLDiminutionReportRow)
                Return rowECLDiminutionReportRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema
                ' without rows; InitVars then points the typed column fields at the copy's own
                ' columns so its accessors do not refer to the source table.
                Dim cln As ECLDiminutionReportDataTable = CType(MyBase.Clone,ECLDiminutionReportDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by the base class whenever it needs a fresh table of the same kind, such
                ' as in Clone or Copy, so copies keep the typed class rather than a plain
                ' DataTable.
                Return New ECLDiminutionReportDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name; if a name is absent the collection returns
                ' Nothing and the matching field and its accessor are Nothing, so renaming a
                ' column in InitClass must be mirrored here.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnDiminution = MyBase.Columns("Diminution")
                Me.columnStockName = MyBase.Columns("StockName")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in a fixed order that defines ItemArray positions.
                ' MappingType.Element makes each column serialize as a child element in XML.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnDiminution = New DataColumn("Diminution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' Constraints are set after all columns exist. Every column except StockName
                ' rejects DBNull, so StockName is the only value a row may leave empty.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' Fund codes are limited to 15 characters, while stock code, parcel ID and stock
                ' name are limited to 50; date and decimal columns carry no length limit.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnDiminution.AllowDBNull = false
                Me.columnStockName.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewECLDiminutionReportRow() As ECLDiminutionReportRow
                ' The returned row is detached: callers must fill every required column and pass
                ' it to AddECLDiminutionReportRow, or it never appears in Rows.
                Return CType(Me.NewRow,ECLDiminutionReportRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base supplies the builder on every NewRow call and while loading rows, so
                ' every row in this table is created as the typed row class.
                Return New ECLDiminutionReportRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base which row type to use when it allocates row arrays, keeping those
                ' arrays castable to the typed row.
                Return GetType(ECLDiminutionReportRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first so untyped RowChanged handlers run before the typed
                ' event; the event-args object is only allocated when someone is listening.
                MyBase.OnRowChanged(e)
                ' The Event suffix names the hidden delegate field behind the typed event; Nothing
                ' means no handlers are attached.
                If (Not (Me.ECLDiminutionReportRowChangedEvent) Is Nothing) Then
                    RaiseEvent ECLDiminutionReportRowChanged(Me, New ECLDiminutionReportRowChangeEvent(CType(e.Row,ECLDiminutionReportRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Same pattern as OnRowChanged; raising an exception from a typed RowChanging
                ' handler cancels the pending change, as with the untyped event.
                If (Not (Me.ECLDiminutionReportRowChangingEvent) Is Nothing) Then
                    RaiseEvent ECLDiminutionReportRowChanging(Me, New ECLDiminutionReportRowChangeEvent(CType(e.Row,ECLDiminutionReportRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The typed event is raised after the base notification, with the row already in
                ' the Deleted state.
                If (Not (Me.ECLDiminutionReportRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ECLDiminutionReportRowDeleted(Me, New ECLDiminutionReportRowChangeEvent(CType(e.Row,ECLDiminutionReportRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Fires before the delete takes effect, so handlers can still read the row's
                ' current values.
                If (Not (Me.ECLDiminutionReportRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ECLDiminutionReportRowDeleting(Me, New ECLDiminutionReportRowChangeEvent(CType(e.Row,ECLDiminutionReportRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveECLDiminutionReportRow(ByVal row As ECLDiminutionReportRow)
                ' Remove takes the row out of the collection at once instead of marking it
                ' Deleted, so the removal is not recorded as a pending deletion for a later
                ' data-adapter update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XmlSchemaProviderAttribute asks for when this table
                ' is serialized alone, and registers the owning DataSet's schema in the caller's
                ' schema set.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its namespace and full
                ' schema.
                Dim ds As DsProBndBo = New DsProBndBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows zero or more elements from the XML Schema namespace
                ' with lax validation, which carries an inline schema ahead of the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element in the diffgram namespace,
                ' which holds the rows together with their change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' The two fixed attributes record the DataSet namespace and the table class name,
                ' so a reader can tell which typed table the XML belongs to.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ECLDiminutionReportDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Before adding the DataSet schema, each schema already registered under the same
                ' target namespace is compared byte for byte; finding an identical one returns
                ' early so the set never gets a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied for every candidate so bytes left over from a longer
                            ' previous schema do not affect the length comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first test; only schemas of the same
                            ' serialized length are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together until a byte differs or s1 ends.
                                ' With three matching bytes Position reaches 3, equal to Length,
                                ' and the schema counts as identical; a mismatch on the second
                                ' byte leaves Position at 2 and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early Return as well as on
                        ' normal exit from the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is not yet registered or no identical schema was
                ' found, so the DataSet schema is added exactly at this point.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SPPIPassFailReportDataTable
            Inherits TypedTableBase(Of SPPIPassFailReportRow)
            
            ''' <summary>
            ''' The column fields are assigned by InitClass for a new table or by InitVars after
            ''' deserialization, and the typed accessors below return them.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            ''' <summary>
            ''' In place of the decimal diminution of the other table, this table stores a string
            ''' test result, which has no null or length constraint visible here.
            ''' </summary>
            Private columnTestResult As DataColumn
            
            Private columnStockName As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before columns are created, and InitClass runs between
                ' BeginInit and EndInit so the table finishes initialization only after all
                ' columns exist.
                MyBase.New
                Me.TableName = "SPPIPassFailReport"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet, so otherwise the new table keeps inheriting the DataSet's
                ' values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form rather than by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they are not
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor rebuilds columns and rows from the serialized data;
                ' InitVars then binds the typed column fields to those columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    ' Returns Nothing when the column could not be found by name during InitVars.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestResultColumn() As DataColumn
                Get
                    Return Me.columnTestResult
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Mirrors Rows.Count; Browsable(false) hides it from property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SPPIPassFailReportRow
                Get
                    ' An index outside 0 to Count - 1 fails in the Rows indexer; the cast assumes
                    ' every stored row is the typed row class.
                    Return CType(Me.Rows(index),SPPIPassFailReportRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised only while a handler is attached, carrying the typed row and the
            ''' DataRowAction of the change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SPPIPassFailReportRowChanging As SPPIPassFailReportRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SPPIPassFailReportRowChanged As SPPIPassFailReportRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SPPIPassFailReportRowDeleting As SPPIPassFailReportRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SPPIPassFailReportRowDeleted As SPPIPassFailReportRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSPPIPassFailReportRow(ByVal row As SPPIPassFailReportRow)
                ' The same constraint checks apply as for any Rows.Add, so required columns must
                ' be filled before this call.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSPPIPassFailReportRow(ByVal HistoryDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostFC As Decimal, ByVal MarketValueFC As Decimal, ByVal TestResult As String, ByVal StockName As String) As SPPIPassFailReportRow
                ' The new row starts detached and is typed only because NewRow routes through this
                ' table's row builder.
                Dim rowSPPIPassFailReportRow As SPPIPassFailReportRow = CType(Me.NewRow,SPPIPassFailReportRow)
                ' Position 8 is TestResult, a string, where the diminution table holds a decimal;
                ' callers moving between the two tables must not reuse the same argument order
                ' blindly.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostFC, MarketValueFC, TestResult, StockName}
                rowSPPIPassFailReportRow.ItemArray = columnValuesArray
                ' Length and null checks that did not fail during ItemArray assignment are applied
                ' when the row is added here.
                Me.Rows.Add(rowSPPIPassFailReportRow)
                Return rowSPPIPassFailReportRow
            End Function
            
        End Class
        
    End Class
    
End Namespace
