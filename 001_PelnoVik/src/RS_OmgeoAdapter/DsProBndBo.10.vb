' Defines a typed DataSet's report table and price-history table. Each table keeps one field per
' column: InitClass creates the columns and their rules, and InitVars re-fetches them by name
' after cloning or deserialization. Rows are made through NewRow, which calls NewRowFromBuilder,
' so every row this table makes is its typed row class and the casts in the add methods and row
' events hold. Each base row event is passed on as a typed event after the base handler has run.
' GetTypedTableSchema gives XML serialization a schema type for the table and adds the DataSet
' schema to the set passed in.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SPPIPassFailReportDataTable
            Inherits Global.System.Data.TypedTableBase(Of SPPIPassFailReportRow)
            
            ''' <summary>
            ''' Raised by OnRowDeleting while the row is still present, and by OnRowDeleted after
            ''' the delete; handlers receive the typed row and the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SPPIPassFailReportRowDeleting As SPPIPassFailReportRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SPPIPassFailReportRowDeleted As SPPIPassFailReportRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSPPIPassFailReportRow(ByVal row As SPPIPassFailReportRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSPPIPassFailReportRow( _
                        ByVal HistoryDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal ParcelID As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal MarketValueFC As Decimal,  _
                        ByVal TestResult As String,  _
                        ByVal StockName As String) As SPPIPassFailReportRow
                Dim rowSPPIPassFailReportRow As SPPIPassFailReportRow = CType(Me.NewRow,SPPIPassFailReportRow)
                ' The array order must match the column order in which InitClass adds the columns,
                ' because ItemArray assigns by position: element 0 goes to HistoryDate, element 4
                ' to UnitFaceValue and element 8 to StockName. Swapping two arguments of the same
                ' type, such as qFundCode and qStockCode, would store them in the wrong columns
                ' with no error.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostFC, MarketValueFC, TestResult, StockName}
                ' Values are converted and checked against each column's type and MaxLength here,
                ' before the row is in the table. TestResult is a read-only column, so this is
                ' where it gets its value.
                rowSPPIPassFailReportRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowSPPIPassFailReportRow)
                Return rowSPPIPassFailReportRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As SPPIPassFailReportDataTable = CType(MyBase.Clone,SPPIPassFailReportDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base class during Clone and Copy, so the copies are this typed
                ' class and not a plain DataTable.
                Return New SPPIPassFailReportDataTable()
            End Function
            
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
                Me.columnTestResult = MyBase.Columns("TestResult")
                Me.columnStockName = MyBase.Columns("StockName")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Adding order fixes each column's ordinal, and the ItemArray position in the
                ' typed add method depends on it.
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
                ' Every column except TestResult and StockName rejects DBNull, so a row added
                ' without them fails. For example, qFundCode allows at most 15 characters, so a
                ' 16-character code is rejected when it is assigned.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                ' Read-only means TestResult cannot be edited once the row holds an original
                ' version; it carries no MaxLength-free default, so supply it through the add
                ' method.
                Me.columnTestResult.ReadOnly = true
                Me.columnTestResult.MaxLength = 20
                Me.columnStockName.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSPPIPassFailReportRow() As SPPIPassFailReportRow
                ' The returned row is detached and counts for nothing until it is passed to
                ' AddSPPIPassFailReportRow.
                Return CType(Me.NewRow,SPPIPassFailReportRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow calls this override, and that is why the CType casts to
                ' SPPIPassFailReportRow throughout this table succeed.
                Return New SPPIPassFailReportRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(SPPIPassFailReportRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, then the typed event is raised only if a handler is
                ' attached, so no event args are built when nobody listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.SPPIPassFailReportRowChangedEvent) Is Nothing) Then
                    RaiseEvent SPPIPassFailReportRowChanged(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed; an exception thrown by a handler stops
                ' the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.SPPIPassFailReportRowChangingEvent) Is Nothing) Then
                    RaiseEvent SPPIPassFailReportRowChanging(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so handlers that read its current
                ' values will get an exception.
                MyBase.OnRowDeleted(e)
                If (Not (Me.SPPIPassFailReportRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SPPIPassFailReportRowDeleted(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before deletion, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.SPPIPassFailReportRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SPPIPassFailReportRowDeleting(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSPPIPassFailReportRow(ByVal row As SPPIPassFailReportRow)
                ' DataRowCollection.Remove drops the row from the table entirely instead of
                ' marking it Deleted, so no delete is left for a later data-adapter update to
                ' send.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProBndBo = New DsProBndBo()
                ' The first wildcard lets zero or more XML Schema elements appear. It is processed
                ' laxly, so unknown content is allowed.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one diffgram element, which is the form in
                ' which DataSet table data is written.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attributes record the DataSet namespace and the table type name so
                ' that a reader can tell which typed table the content belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SPPIPassFailReportDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Adding a schema whose target namespace is already in the set could clash, so
                ' first look for a byte-identical copy there. If one is found, return without
                ' adding anything.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so one stream can be
                            ' reused for every schema under that namespace.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The length check is a cheap first filter. For example, a 4,000-byte
                            ' candidate against a 4,010-byte DataSet schema is skipped without
                            ' reading a byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop ends at the first differing byte or at the end of s1.
                                ' Because the lengths are equal, reaching the end means every byte
                                ' matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early Return as well, so both memory streams are closed on
                        ' every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no existing schema matched byte for
                ' byte; the DataSet schema is then added.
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
            
            ''' <summary>
            ''' Column fields are set when the table is built or by InitVars, and read through the
            ''' typed column properties.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnDimUnitPrice As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket the column setup so that initialization is handled
                ' as one batch.
                MyBase.New
                Me.TableName = "LorvoVexDiminutionPriceHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings only, never columns or rows. It dereferences
                ' table.DataSet, so the source table must belong to a DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only where the source table overrides its DataSet. A table
                ' that inherits the DataSet value keeps inheriting it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two CultureInfo objects for the same
                ' culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then rebinds the fields to the restored columns.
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
                    ' Reports every row in the collection, including rows marked Deleted that have
                    ' not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexDiminutionPriceHstRow
                Get
                    ' DataRowCollection throws IndexOutOfRangeException when index is below zero
                    ' or not less than Count.
                    Return CType(Me.Rows(index),LorvoVexDiminutionPriceHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from the overrides of the base row-change methods, after the base handler,
            ''' and only while a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPriceHstRowChanging As LorvoVexDiminutionPriceHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPriceHstRowChanged As LorvoVexDiminutionPriceHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPriceHstRowDeleting As LorvoVexDiminutionPriceHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPriceHstRowDeleted As LorvoVexDiminutionPriceHstRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexDiminutionPriceHstRow(ByVal row As LorvoVexDiminutionPriceHstRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Same create, fill and attach steps as the report table's typed add. Note that
            ''' DimUnitPrice is a Double here, while the report table's amounts are Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexDiminutionPriceHstRow( _
                        ByVal HistoryDate As Date,  _
                        ByVal qStockCode As String,  _
                        ByVal qMasterID As String,  _
                        ByVal DimUnitPrice As Double,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As LorvoVexDiminutionPriceHstRow
                Dim rowLorvoVexDiminutionPriceHstRow As LorvoVexDiminutionPriceHstRow = CType(Me.NewRow,LorvoVexDiminutionPriceHstRow)
                ' Positions must follow this table's column order: HistoryDate, qStockCode,
                ' qMasterID, DimUnitPrice, KeyInDate, KeyInBy. Reordering the arguments would put
                ' values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qStockCode, qMasterID, DimUnitPrice, KeyInDate, KeyInBy}
                rowLorvoVexDiminutionPriceHstRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLorvoVexDiminutionPriceHstRow)
                Return rowLorvoVexDiminutionPriceHstRow
            End Function
            
        End Class
        
    End Class
    
End Namespace
