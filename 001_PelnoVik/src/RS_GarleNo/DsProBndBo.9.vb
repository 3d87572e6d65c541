' Defines two typed tables of a typed DataSet. One holds pass/fail report rows: fund, stock and
' parcel codes, three decimal amounts, a read-only test result and a stock name. The other holds a
' price history keyed by date, stock code and master ID. A new table gets its name, and InitClass
' builds its columns inside BeginInit/EndInit. Clones and deserialized copies instead rebind their
' typed column fields by name through InitVars. Rows are created through NewRowFromBuilder, so
' every row is typed, and base row events are re-raised as typed events. GetTypedTableSchema
' describes a table for XML serialization and adds the dataset schema to the caller's schema set
' only when no identical copy is already there.
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_GarleNo
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class SPPIPassFailReportDataTable
            Inherits TypedTableBase(Of SPPIPassFailReportRow)
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance and copies the columns into
            ''' it. The copy's column fields must then be rebound by name with InitVars, so its
            ''' typed accessors read the copy's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The cast holds because the base Clone obtains its new table from CreateInstance,
                ' which returns this typed class.
                Dim cln As SPPIPassFailReportDataTable = CType(MyBase.Clone,SPPIPassFailReportDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs an empty table of the same kind, as
            ''' Clone does. Returning any other type would make the cast in Clone fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New SPPIPassFailReportDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name in the Columns collection after Clone or
            ''' deserialization, when the columns exist but the fields are unset. A name that is not
            ''' present leaves its field as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
            
            ''' <summary>
            ''' Runs once for a freshly constructed table. The order in which columns are added
            ''' fixes their positions in ItemArray.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Element mapping writes each column as a child element when the table is saved as
                ' XML.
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
                Me.columnTestResult = New DataColumn("TestResult", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestResult)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' HistoryDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostFC and
                ' MarketValueFC are required. TestResult and StockName carry no such rule, so they
                ' may hold DBNull.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength applies to string values. Assigning a 16-character fund code here
                ' raises an ArgumentException instead of truncating it.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                ' TestResult is read-only, so code must not assign it on rows that already belong
                ' to the table.
                Me.columnTestResult.ReadOnly = true
                Me.columnTestResult.MaxLength = 20
                Me.columnStockName.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' NewRow goes through NewRowFromBuilder, so the cast succeeds. The returned row is
            ''' detached until it is added to Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSPPIPassFailReportRow() As SPPIPassFailReportRow
                Return CType(Me.NewRow,SPPIPassFailReportRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this to construct every row, including rows it creates while loading
            ''' or merging. This is what keeps all rows castable to the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New SPPIPassFailReportRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base class, which uses it when it needs arrays of
            ''' this table's rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(SPPIPassFailReportRow)
            End Function
            
            ''' <summary>
            ''' The base call raises the untyped RowChanged event first. The typed event then
            ''' follows with the same row and action, so a handler attached to both sees the untyped
            ''' one first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent SPPIPassFailReportRowChanged(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied. An exception thrown by either handler
            ''' propagates to the code that made the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent SPPIPassFailReportRowChanging(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised after a row is marked deleted, again following the untyped event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent SPPIPassFailReportRowDeleted(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, in the same order as the other typed events.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent SPPIPassFailReportRowDeleting(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted.
            ''' No deleted row is left for a later save to act on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSPPIPassFailReportRow(ByVal row As SPPIPassFailReportRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XML schema provider for the table. It returns a complex type holding
            ''' any number of XML Schema elements followed by exactly one diffgram element, plus
            ''' fixed attributes naming the dataset namespace and this table type. As a side effect
            ''' it ensures that the dataset's schema is in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProBndBo = New DsProBndBo()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema content appear any
                ' number of times, including not at all.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Taken from a freshly constructed dataset, so the value is the dataset's default
                ' namespace and not that of any instance in use.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SPPIPassFailReportDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's schema, which is either matched against xs or added to it below.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A set can hold several schemas under one target namespace. Each one is
                ' serialized and compared with the dataset schema so that an identical copy is not
                ' added a second time.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' Serialized once; every candidate is compared against these bytes.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Emptying s2 lets one stream be reused for each candidate schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of a different serialized length are skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound to their start after writing, so the
                                ' comparison reads from the first byte.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the end of
                                ' s1 or at the first pair that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 returns the type at once, leaving xs
                                ' unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or when no serialized candidate
                ' ended the comparison loop.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexDiminutionPriceHstDataTable
            Inherits TypedTableBase(Of LorvoVexDiminutionPriceHstRow)
            
            ''' <summary>
            ''' These fields hold this table's column objects. InitClass sets them on a new table
            ''' and InitVars sets them after Clone or deserialization, and the column properties
            ''' below return them.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnDimUnitPrice As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass. BeginInit/EndInit bracket the column and
            ''' constraint setup so it is applied as one step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexDiminutionPriceHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from another table, not its columns or rows. The
            ''' table must belong to a DataSet, because table.DataSet is dereferenced without a
            ''' check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning dataset's values. Values that match the dataset are left to this table's
                ' own defaults.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, not as objects.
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
            
            ''' <summary>
            ''' The base constructor restores columns and rows from the serialized data. InitVars
            ''' then binds the column fields to the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the bound column object. It is Nothing until InitClass
            ''' or InitVars has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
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
            Public ReadOnly Property DimUnitPriceColumn() As DataColumn
                Get
                    Return Me.columnDimUnitPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in Rows, including rows marked Deleted that have not yet been
            ''' accepted. Browsable(false) hides it from property grids.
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
            ''' Valid indexes run from 0 to Count - 1. Any other index raises an
            ''' IndexOutOfRangeException from Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As LorvoVexDiminutionPriceHstRow
                Get
                    Return CType(Me.Rows(index),LorvoVexDiminutionPriceHstRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPriceHstRowChanging As LorvoVexDiminutionPriceHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPriceHstRowChanged As LorvoVexDiminutionPriceHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPriceHstRowDeleting As LorvoVexDiminutionPriceHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPriceHstRowDeleted As LorvoVexDiminutionPriceHstRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already be added. Adding a
            ''' row owned by another table, or the same row twice, raises an ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexDiminutionPriceHstRow(ByVal row As LorvoVexDiminutionPriceHstRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one step. The values must follow the InitClass column
            ''' order: HistoryDate, qStockCode, qMasterID, DimUnitPrice, KeyInDate, KeyInBy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexDiminutionPriceHstRow(ByVal HistoryDate As Date, ByVal qStockCode As String, ByVal qMasterID As String, ByVal DimUnitPrice As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexDiminutionPriceHstRow
                Dim rowLorvoVexDiminutionPriceHstRow As LorvoVexDiminutionPriceHstRow = CType(Me.NewRow,LorvoVexDiminutionPriceHstRow)
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qStockCode, qMasterID, DimUnitPrice, KeyInDate, KeyInBy}
                rowLorvoVexDiminutionPriceHstRow.ItemArray = columnValuesArray
                ' The row is added immediately, so the key constraint applies here. A second call
                ' with the same date, stock "S1" and master "M1" raises a ConstraintException.
                Me.Rows.Add(rowLorvoVexDiminutionPriceHstRow)
                Return rowLorvoVexDiminutionPriceHstRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByHistoryDateqStockCodeqMasterID(ByVal HistoryDate As Date, ByVal qStockCode As String, ByVal qMasterID As String) As LorvoVexDiminutionPriceHstRow
                ' Rows.Find searches the primary key set in InitClass, so the values must be given
                ' in the order date, stock code, master ID. Nothing is returned when no row
                ' matches.
                Return CType(Me.Rows.Find(New Object() {HistoryDate, qStockCode, qMasterID}),LorvoVexDiminutionPriceHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' As with the other table, the base copy's column fields are rebound through
                ' InitVars before the clone is returned.
                Dim cln As LorvoVexDiminutionPriceHstDataTable = CType(MyBase.Clone,LorvoVexDiminutionPriceHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Supplies the base Clone with a new instance of this class, which keeps the cast
                ' in Clone valid.
                Return New LorvoVexDiminutionPriceHstDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds all six column fields by name. A column absent from the collection leaves
            ''' its field as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnDimUnitPrice = MyBase.Columns("DimUnitPrice")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Creates the six columns in ItemArray order, then adds the composite key and the
            ''' per-column rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' DimUnitPrice is Double here, unlike the Decimal amounts of the pass/fail table.
                ' The value-based Add takes a Double to match.
                Me.columnDimUnitPrice = New DataColumn("DimUnitPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDimUnitPrice)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing true makes the three columns the primary key. This enables Rows.Find and
                ' rejects a second row with the same date, stock code and master ID.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnHistoryDate, Me.columnqStockCode, Me.columnqMasterID}, true))
                ' Every column in this table is required, including DimUnitPrice, KeyInDate and
                ' KeyInBy, which are outside the key.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                ' qStockCode, qMasterID and KeyInBy each accept at most 50 characters. A longer
                ' value raises an ArgumentException on assignment.
                Me.columnqStockCode.MaxLength = 50
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 50
                Me.columnDimUnitPrice.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row built through NewRowFromBuilder. It joins the table
            ''' only when it is passed to AddLorvoVexDiminutionPriceHstRow or Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexDiminutionPriceHstRow() As LorvoVexDiminutionPriceHstRow
                Return CType(Me.NewRow,LorvoVexDiminutionPriceHstRow)
            End Function
            
            ''' <summary>
            ''' Every row this table creates, including rows made during loading, is constructed
            ''' here as the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New LorvoVexDiminutionPriceHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base class for building row arrays of the right
            ''' type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LorvoVexDiminutionPriceHstRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
