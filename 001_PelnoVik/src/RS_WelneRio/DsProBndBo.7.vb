' Holds part of a typed DataSet with two report tables: ECL diminution rows and SPPI pass/fail
' rows, each describing a fund's stock parcel on a history date with face, cost and market values.
' Each table keeps its DataColumn objects in fields that the typed accessors and row builders
' read. InitClass creates those columns on construction, and InitVars looks them up again by name
' after cloning or deserialization, so field names and column names must stay in step. Base row
' events are passed to typed events after base handlers run. GetTypedTableSchema supplies the XML
' schema type and registers the dataset schema in the caller's set unless an identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class ECLDiminutionReportDataTable
            Inherits Global.System.Data.TypedTableBase(Of ECLDiminutionReportRow)
            
            ''' <summary>
            ''' Returns the cached column object, which is Nothing until InitClass or InitVars has
            ''' filled the field; use it instead of a string name so renames are caught at compile
            ''' time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in the collection, including rows whose state is Deleted but not
            ''' yet accepted; Browsable(false) keeps this property out of designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts by position in Rows; an index outside 0 to Count minus 1 makes the row
            ''' collection throw, and the cast holds because NewRowFromBuilder only ever creates
            ''' ECLDiminutionReportRow objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ECLDiminutionReportRow
                Get
                    Return CType(Me.Rows(index),ECLDiminutionReportRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row change is committed, after the untyped RowChanging event; an
            ''' exception thrown by a handler propagates out of the operation that caused the
            ''' change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ECLDiminutionReportRowChanging As ECLDiminutionReportRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row change has been applied, carrying the typed row and the
            ''' DataRowAction taken.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ECLDiminutionReportRowChanged As ECLDiminutionReportRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is marked deleted, after the untyped RowDeleting event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ECLDiminutionReportRowDeleting As ECLDiminutionReportRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row has been marked deleted; reading that row's current values in a
            ''' handler fails because they are no longer available.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ECLDiminutionReportRowDeleted As ECLDiminutionReportRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that must come from this table's NewECLDiminutionReportRow; a row that
            ''' already belongs to a table, or was built by another table, is rejected by the row
            ''' collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddECLDiminutionReportRow(ByVal row As ECLDiminutionReportRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call; the argument order must match the
            ''' column order created in InitClass, because the values are assigned positionally.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddECLDiminutionReportRow(ByVal HistoryDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostFC As Decimal, ByVal MarketValueFC As Decimal, ByVal Diminution As Decimal, ByVal StockName As String) As ECLDiminutionReportRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' holds.
                Dim rowECLDiminutionReportRow As ECLDiminutionReportRow = CType(Me.NewRow,ECLDiminutionReportRow)
                ' Position matters: index 0 is HistoryDate and index 8 is StockName, the same
                ' order in which InitClass adds columns, so reordering either list silently swaps
                ' values between columns.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostFC, MarketValueFC, Diminution, StockName}
                ' Column types and MaxLength are enforced here: for example, a 16-character
                ' qFundCode exceeds the limit of 15 and the assignment throws before the row joins
                ' the table.
                rowECLDiminutionReportRow.ItemArray = columnValuesArray
                ' Adding validates the non-null rules and raises the Changing and Changed events
                ' with the Add action.
                Me.Rows.Add(rowECLDiminutionReportRow)
                Return rowECLDiminutionReportRow
            End Function
            
            ''' <summary>
            ''' The base copy builds the clone's schema, so InitVars must point the cached column
            ''' fields at the clone's own columns; without it, the typed accessors on the clone
            ''' would not match its Columns collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As ECLDiminutionReportDataTable = CType(MyBase.Clone,ECLDiminutionReportDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone and Copy produce this typed table rather than a
            ''' plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New ECLDiminutionReportDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each cached column field by name after the columns already exist, as after
            ''' Clone or deserialization; a name not present in Columns leaves its field Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
            
            ''' <summary>
            ''' Creates the schema from scratch and must run only once per instance, because adding
            ''' a second column with the same name throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes each value as a child element when the table is
                ' serialized to XML; the add order here defines the positional order used by
                ' ItemArray.
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnDiminution = New Global.System.Data.DataColumn("Diminution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' Every column except StockName rejects DBNull, so a report row needs a date,
                ' codes, parcel and all four amounts, while StockName alone may be missing.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' The string limits are 15 for qFundCode, 50 for qStockCode and ParcelID, and 200
                ' for StockName; longer values are rejected when assigned.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnDiminution.AllowDBNull = false
                Me.columnStockName.MaxLength = 200
            End Sub
            
            ''' <summary>
            ''' Creates a detached row with this schema; it is not in the table until it is passed
            ''' to AddECLDiminutionReportRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewECLDiminutionReportRow() As ECLDiminutionReportRow
                Return CType(Me.NewRow,ECLDiminutionReportRow)
            End Function
            
            ''' <summary>
            ''' Called by NewRow and during loading, so every row this table creates is the typed
            ''' row class that the casts elsewhere rely on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New ECLDiminutionReportRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to expect when building row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ECLDiminutionReportRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so untyped RowChanged handlers run before the typed event
            ''' is raised.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event argument is only built when a handler is attached, so an
                ' unwatched table allocates nothing extra per change.
                If (Not (Me.ECLDiminutionReportRowChangedEvent) Is Nothing) Then
                    RaiseEvent ECLDiminutionReportRowChanged(Me, New ECLDiminutionReportRowChangeEvent(CType(e.Row,ECLDiminutionReportRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same order as OnRowChanged: base RowChanging first, then the typed event for the
            ''' proposed change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.ECLDiminutionReportRowChangingEvent) Is Nothing) Then
                    RaiseEvent ECLDiminutionReportRowChanging(Me, New ECLDiminutionReportRowChangeEvent(CType(e.Row,ECLDiminutionReportRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after deletion; the wrapped row is in Deleted state, so handlers should read
            ''' its original version, not its current one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ECLDiminutionReportRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ECLDiminutionReportRowDeleted(Me, New ECLDiminutionReportRowChangeEvent(CType(e.Row,ECLDiminutionReportRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before deletion while the row still holds its current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.ECLDiminutionReportRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ECLDiminutionReportRowDeleting(Me, New ECLDiminutionReportRowChangeEvent(CType(e.Row,ECLDiminutionReportRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright instead of only marking it Deleted, so
            ''' no pending deletion remains for a later database update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveECLDiminutionReportRow(ByVal row As ECLDiminutionReportRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes this table as an XML schema type for serializers that call it through
            ''' XmlSchemaProvider, and makes sure the dataset's full schema is present in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and schema; no data passes
                ' through it.
                Dim ds As DsProBndBo = New DsProBndBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits any number of elements from the XML Schema namespace,
                ' including none, so an inline schema may come first.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the value the schema object model treats as an unbounded
                ' maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element in the diffgram namespace,
                ' which carries the rows and their change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes let a reader map the schema type back to this dataset's
                ' namespace and this table class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ECLDiminutionReportDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Only adds the dataset schema to xs when an identical copy is not already there,
                ' so repeated calls for several tables do not register duplicates.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when some schema already uses the same target
                ' namespace; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1; each candidate is then
                        ' written into s2 and compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one stream be reused for every candidate without
                            ' leftover bytes from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so the
                            ' byte loop only runs on equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the end of
                                ' s1 or at the first pair that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the type is
                                ' returned without adding a second copy of the schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit, including the early Return and
                        ' any exception from writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no equal schema was found, whether the namespace was absent or only
                ' differing schemas used it.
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
            Inherits Global.System.Data.TypedTableBase(Of SPPIPassFailReportRow)
            
            ''' <summary>
            ''' The SPPI table follows the same pattern as the ECL table, adding a TestResult
            ''' column, and is serializable with its XML schema supplied by GetTypedTableSchema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built, and is the name the dataset
                ' and XML output use for this table.
                Me.TableName = "SPPIPassFailReport"
                ' BeginInit and EndInit bracket InitClass so the schema is built as one batch
                ' before the table is used.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table without creating any columns or
            ''' calling InitClass; table must belong to a DataSet, because its DataSet properties
            ''' are read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are only copied when the source table
                ' overrode its dataset's value; otherwise they stay unset and follow whatever
                ' dataset this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their name string, so two distinct culture objects for
                ' the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because the dataset does
                ' not supply them.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base deserializes the columns and rows, then InitVars binds the cached column
            ''' fields to the restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its cached field and is Nothing until the columns have
            ''' been created or rebound.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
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
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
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
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' TestResult is the column that sets this table apart from the ECL diminution table,
            ''' which carries a Diminution amount instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestResultColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTestResult
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Includes rows marked Deleted but not yet accepted, just like the ECL table's Count.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Positional access that relies on every row in this table being an
            ''' SPPIPassFailReportRow; an out-of-range index throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SPPIPassFailReportRow
                Get
                    Return CType(Me.Rows(index),SPPIPassFailReportRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row change is committed, after the base RowChanging event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SPPIPassFailReportRowChanging As SPPIPassFailReportRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row change has been applied, with the typed row and the action taken.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SPPIPassFailReportRowChanged As SPPIPassFailReportRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
