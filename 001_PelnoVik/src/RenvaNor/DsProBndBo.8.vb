' Defines members of two strongly typed DataTable classes nested in the DsProBndBo DataSet. One
' table holds parcel rows with a fund code, stock code, face value, cost, market value and a test
' result. The other holds dated unit prices together with the date they were keyed in and who
' keyed them. Rows are filled positionally from NewRow and then appended, so argument order in
' each Add method must follow column order. Column fields are rebound by name through InitVars
' after cloning or deserialization. Base row notifications are re-raised as typed events, and
' GetTypedTableSchema supplies the XML schema for serializing a table on its own.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class SPPIPassFailReportDataTable
            Inherits TypedTableBase(Of SPPIPassFailReportRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so a handler can still
            ''' read the row's current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SPPIPassFailReportRowDeleting As SPPIPassFailReportRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is marked deleted; reading its current values
            ''' then throws, so a handler must ask for the Original version of each field.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SPPIPassFailReportRowDeleted As SPPIPassFailReportRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSPPIPassFailReportRow(ByVal row As SPPIPassFailReportRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSPPIPassFailReportRow(ByVal HistoryDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostFC As Decimal, ByVal MarketValueFC As Decimal, ByVal TestResult As String, ByVal StockName As String) As SPPIPassFailReportRow
                ' NewRow returns the typed row class because NewRowFromBuilder is overridden, so
                ' this cast succeeds; the row stays detached until Rows.Add.
                Dim rowSPPIPassFailReportRow As SPPIPassFailReportRow = CType(Me.NewRow,SPPIPassFailReportRow)
                ' Array positions must match the column order built in InitClass: HistoryDate
                ' first, StockName ninth. Swapping two String arguments moves the values into the
                ' wrong columns without any error.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostFC, MarketValueFC, TestResult, StockName}
                ' ItemArray is assigned while the row is still detached, which is why the ReadOnly
                ' TestResult column can receive a value here. Once the row is in the table, that
                ' column can no longer be changed.
                rowSPPIPassFailReportRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowSPPIPassFailReportRow)
                Return rowSPPIPassFailReportRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema and builds the new table through
                ' CreateInstance, but it leaves the typed column fields empty. InitVars must
                ' rebind them, or every column property on the clone would return Nothing.
                Dim cln As SPPIPassFailReportDataTable = CType(MyBase.Clone,SPPIPassFailReportDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets DataTable.Clone and Copy produce this typed class instead of a plain
                ' DataTable, which the cast in Clone depends on.
                Return New SPPIPassFailReportDataTable()
            End Function
            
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that ItemArray and the Add overload rely on;
                ' inserting a column here shifts every later position.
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
                ' MarketValueFC must hold values; TestResult and StockName may be DBNull. For
                ' example, a 16-character qFundCode breaks the limit of 15 and is rejected.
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
                ' TestResult can be set only before a row joins the table, so rows added through
                ' AddSPPIPassFailReportRow keep the value given at creation.
                Me.columnTestResult.ReadOnly = true
                Me.columnTestResult.MaxLength = 20
                Me.columnStockName.MaxLength = 200
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSPPIPassFailReportRow() As SPPIPassFailReportRow
                ' The row gets this table's schema but is not added; callers fill it and pass it
                ' to AddSPPIPassFailReportRow.
                Return CType(Me.NewRow,SPPIPassFailReportRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this for every new row, including rows created while loading or
                ' merging data, so all rows in this table are of the typed class.
                Return New SPPIPassFailReportRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells DataTable which row class to use when it builds arrays of rows, for
                ' example in Select.
                Return GetType(SPPIPassFailReportRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers are notified before
                ' typed ones. The Nothing check skips building event arguments when no typed
                ' handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.SPPIPassFailReportRowChangedEvent) Is Nothing) Then
                    RaiseEvent SPPIPassFailReportRowChanged(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before a change is committed, so an exception thrown by a typed handler
                ' cancels the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.SPPIPassFailReportRowChangingEvent) Is Nothing) Then
                    RaiseEvent SPPIPassFailReportRowChanging(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Same order as the other notifications: base event first, then the typed event
                ' with the row cast to SPPIPassFailReportRow.
                MyBase.OnRowDeleted(e)
                If (Not (Me.SPPIPassFailReportRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SPPIPassFailReportRowDeleted(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before deletion; an exception from a handler stops the row from being
                ' deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.SPPIPassFailReportRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SPPIPassFailReportRowDeleting(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSPPIPassFailReportRow(ByVal row As SPPIPassFailReportRow)
                ' Rows.Remove drops the row at once instead of marking it Deleted, so no pending
                ' deletion remains for a later save through an adapter.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProBndBo = New DsProBndBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' First wildcard allows any number of elements from the XML Schema namespace, zero
                ' or more, which carries the inline schema ahead of the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Second wildcard requires one DiffGram element, since MaxOccurs keeps its default
                ' of 1; it holds the rows along with their change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                ' Fixed attributes record the DataSet namespace and the table class name, so a
                ' reader can tell which typed table the content belongs to.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SPPIPassFailReportDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only a namespace that is already present needs checking; otherwise the schema is
                ' added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. s2 is emptied and rewritten
                        ' for each candidate schema under the same target namespace.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for most non-matches;
                            ' for example, a 4,812-byte candidate is never compared byte by byte
                            ' against a 4,790-byte s1.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams together and stops at the first
                                ' pair of bytes that differ or when s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the comparison reached the end of s1, the schema counts as
                                ' already present, and the type is returned without adding it
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early return as well as
                        ' after the loop ends normally.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when the namespace was absent or no candidate matched byte for byte; both
                ' paths return the same complex type.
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
            ''' Builds a standalone table. BeginInit and EndInit bracket the column setup so the
            ''' table treats it as one initialization step.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies settings from an existing table. table.DataSet is dereferenced, so the
                ' source table must belong to a DataSet, or this throws.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its DataSet. Otherwise they are left unset here, so the table
                ' follows whatever DataSet it later joins.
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
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data;
                ' InitVars then rebinds the typed column fields by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    ' Column properties return the fields bound by InitVars and return Nothing
                    ' until that has run.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Browsable(false) hides Count from property grids; the value equals
                    ' Rows.Count, deleted rows included.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexDiminutionPriceHstRow
                Get
                    ' Throws for an index outside 0 to Count - 1; the cast holds because
                    ' NewRowFromBuilder makes every row typed.
                    Return CType(Me.Rows(index),LorvoVexDiminutionPriceHstRow)
                End Get
            End Property
            
            
            
            
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexDiminutionPriceHstRow(ByVal row As LorvoVexDiminutionPriceHstRow)
                ' Appends a filled row; Rows.Add rejects a row that already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexDiminutionPriceHstRow(ByVal HistoryDate As Date, ByVal qStockCode As String, ByVal qMasterID As String, ByVal DimUnitPrice As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexDiminutionPriceHstRow
                ' NewRow gives a detached typed row carrying this table's schema, ready to receive
                ' the values below.
                Dim rowLorvoVexDiminutionPriceHstRow As LorvoVexDiminutionPriceHstRow = CType(Me.NewRow,LorvoVexDiminutionPriceHstRow)
                ' Positions follow the column order HistoryDate, qStockCode, qMasterID,
                ' DimUnitPrice, KeyInDate, KeyInBy. DimUnitPrice is a Double here, unlike the
                ' Decimal money columns of SPPIPassFailReport.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qStockCode, qMasterID, DimUnitPrice, KeyInDate, KeyInBy}
                rowLorvoVexDiminutionPriceHstRow.ItemArray = columnValuesArray
                ' The row becomes part of the table only here, so column rules apply now and
                ' RowChanged fires with action Add.
                Me.Rows.Add(rowLorvoVexDiminutionPriceHstRow)
                Return rowLorvoVexDiminutionPriceHstRow
            End Function
            
        End Class
        
    End Class
    
End Namespace
