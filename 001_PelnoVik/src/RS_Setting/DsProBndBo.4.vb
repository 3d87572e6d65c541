' Defines two typed DataTable classes nested in the DsProBndBo DataSet: a pass/fail report table
' and a price-history table whose rows are read and added through typed members. InitClass builds
' the report table's columns and constraints, and InitVars rebinds the column fields by name after
' Clone or deserialization. Every row the tables create goes through NewRowFromBuilder, so casting
' DataRow to the typed row class holds. The base DataTable row-change callbacks are forwarded as
' typed events. GetTypedTableSchema publishes an XML schema for the table and adds the dataset
' schema to the caller's set unless a matching one is already there.
Option Strict Off
Option Explicit On

Namespace RS_Setting
Partial Public Class DsProBndBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPPIPassFailReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of SPPIPassFailReportRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the base table removes or marks the row, with the typed
        ''' row and the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SPPIPassFailReportRowDeleting As SPPIPassFailReportRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the deletion has been applied, so handlers see the row
        ''' after the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SPPIPassFailReportRowDeleted As SPPIPassFailReportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSPPIPassFailReportRow(ByVal row As SPPIPassFailReportRow)
            ' Adds a row that already exists. It should come from NewSPPIPassFailReportRow on this
            ' table, because the row collection throws for a row that belongs to another table or
            ' is already in this one.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSPPIPassFailReportRow(ByVal HistoryDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostFC As Decimal, ByVal MarketValueFC As Decimal, ByVal TestResult As String, ByVal StockName As String) As SPPIPassFailReportRow
            ' NewRow builds the row through NewRowFromBuilder, so the cast holds. The row stays
            ' detached until it is added below.
            Dim rowSPPIPassFailReportRow As SPPIPassFailReportRow = CType(Me.NewRow,SPPIPassFailReportRow)
            ' Values are matched to columns by position, so this order must follow the column
            ' order created in InitClass. For example, the fourth value, ParcelID, lands in the
            ' fourth column.
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostFC, MarketValueFC, TestResult, StockName}
            ' Setting ItemArray checks each value against its column. A 16-character qFundCode,
            ' for example, exceeds the column's MaxLength of 15 and throws before the row is ever
            ' added.
            rowSPPIPassFailReportRow.ItemArray = columnValuesArray
            ' Adding the row fires the table's RowChanging and RowChanged callbacks, and so the
            ' typed events below.
            Me.Rows.Add(rowSPPIPassFailReportRow)
            Return rowSPPIPassFailReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new table through CreateInstance and copies the schema.
            ' The clone's typed column fields are not yet bound to its own columns.
            Dim cln As SPPIPassFailReportDataTable = CType(MyBase.Clone,SPPIPassFailReportDataTable)
            ' Points the clone's column fields at its own columns by name. Without this, the typed
            ' column properties would not refer to the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base class whenever it needs a blank instance of this exact type, so
            ' copies and clones stay typed.
            Return New SPPIPassFailReportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name. The name indexer returns Nothing for a missing column,
            ' so a table lacking one of these names leaves that field Nothing.
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnParcelID = MyBase.Columns("ParcelID")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnTestResult = MyBase.Columns("TestResult")
            Me.columnStockName = MyBase.Columns("StockName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes their positions, which the ItemArray in
            ' AddSPPIPassFailReportRow relies on.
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
            Me.columnTestResult = New Global.System.Data.DataColumn("TestResult", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestResult)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            ' The six columns set here cannot hold DBNull. TestResult and StockName are left able
            ' to hold it.
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' A string longer than MaxLength is rejected when assigned. qFundCode allows 15
            ' characters, and the code and ID columns allow 50.
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnParcelID.AllowDBNull = false
            Me.columnParcelID.MaxLength = 50
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnCostFC.AllowDBNull = false
            Me.columnMarketValueFC.AllowDBNull = false
            ' A read-only column can still be filled on a detached row, but its value cannot be
            ' changed once the row belongs to the table.
            Me.columnTestResult.ReadOnly = true
            Me.columnTestResult.MaxLength = 20
            Me.columnStockName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSPPIPassFailReportRow() As SPPIPassFailReportRow
            ' Returns a detached row with the table's schema. It is not part of Rows until it is
            ' passed to AddSPPIPassFailReportRow.
            Return CType(Me.NewRow,SPPIPassFailReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base NewRow. This is the single point that makes every row of this
            ' table a SPPIPassFailReportRow.
            Return New SPPIPassFailReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it allocates typed row arrays.
            Return GetType(SPPIPassFailReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, so the untyped RowChanged listeners are notified before
            ' the typed event.
            MyBase.OnRowChanged(e)
            ' The event is raised only when a handler is attached, which avoids building a
            ' change-event object nobody receives.
            If (Not (Me.SPPIPassFailReportRowChangedEvent) Is Nothing) Then
                RaiseEvent SPPIPassFailReportRowChanged(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Changing is raised before the new values are committed, so a handler that throws
            ' here stops the change.
            If (Not (Me.SPPIPassFailReportRowChangingEvent) Is Nothing) Then
                RaiseEvent SPPIPassFailReportRowChanging(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPPIPassFailReportRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPPIPassFailReportRowDeleted(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' A handler that throws here stops the deletion before the row is touched.
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPPIPassFailReportRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPPIPassFailReportRowDeleting(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSPPIPassFailReportRow(ByVal row As SPPIPassFailReportRow)
            ' Rows.Remove takes the row out of the collection entirely instead of marking it
            ' Deleted, so no pending delete is left for a later data-adapter update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type for the table: a sequence of lax wildcard elements plus
            ' two fixed attributes that identify the dataset namespace and the table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance supplies the namespace and the serializable schema without
            ' touching any caller's data.
            Dim ds As DsProBndBo = New DsProBndBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs, so any number of XML Schema
            ' elements, including none, may appear first.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard must occur at least once, after the schema elements, which
            ' matches the layout of a serialized dataset diffgram.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values let a reader check that the XML belongs to this dataset
            ' namespace and this table type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SPPIPassFailReportDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Only the dataset schema goes into the set. The complex type built above is returned
            ' to the caller separately.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this namespace, each one is compared with the
            ' dataset schema to avoid adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Several schemas can share one target namespace, so every candidate is
                    ' examined.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears the reusable buffer so that each candidate is written from
                        ' position zero with no leftover bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ are skipped without a byte
                        ' comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The condition advances both streams one byte per pass and stops at
                            ' the first unequal pair or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the scan has consumed s1, the schema is treated as already
                            ' present and the type is returned without adding dsSchema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers whether the method returns early,
                    ' finds no match, or a schema write throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema exists for the namespace or no candidate was treated as a
            ' match, so the dataset schema is registered in the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexDiminutionPriceHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexDiminutionPriceHstRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass so that the columns are created on a table
            ' that already carries its final name.
            Me.TableName = "LorvoVexDiminutionPriceHst"
            ' BeginInit and EndInit bracket column setup, so the table finishes its initialization
            ' as a single step after InitClass.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copies CaseSensitive, Locale and Namespace only when the source table overrides its
            ' dataset's value, so inherited settings stay inherited here too. The source table
            ' must belong to a DataSet, because its DataSet is read.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars then binds the typed column fields to those restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistoryDate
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
        Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DimUnitPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDimUnitPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted that have not
                ' been accepted yet. Browsable(false) keeps it out of designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexDiminutionPriceHstRow
            Get
                ' An index outside 0 to Count - 1 throws from the row collection. The cast always
                ' holds, because rows are created only as LorvoVexDiminutionPriceHstRow.
                Return CType(Me.Rows(index),LorvoVexDiminutionPriceHstRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexDiminutionPriceHstRow(ByVal row As LorvoVexDiminutionPriceHstRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexDiminutionPriceHstRow(ByVal HistoryDate As Date, ByVal qStockCode As String, ByVal qMasterID As String, ByVal DimUnitPrice As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexDiminutionPriceHstRow
            ' NewRow builds the row through this table's row builder, so the cast holds. The row
            ' stays detached until it is added below.
            Dim rowLorvoVexDiminutionPriceHstRow As LorvoVexDiminutionPriceHstRow = CType(Me.NewRow,LorvoVexDiminutionPriceHstRow)
            ' Values are matched to columns by position, so this order must match the order of the
            ' table's columns. DimUnitPrice is stored as a Double, not as a Decimal.
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qStockCode, qMasterID, DimUnitPrice, KeyInDate, KeyInBy}
            rowLorvoVexDiminutionPriceHstRow.ItemArray = columnValuesArray
            ' Adding the row fires the table's row-change callbacks, and it throws if a value
            ' breaks a column constraint.
            Me.Rows.Add(rowLorvoVexDiminutionPriceHstRow)
            Return rowLorvoVexDiminutionPriceHstRow
        End Function
    End Class
    
End Class
End Namespace
