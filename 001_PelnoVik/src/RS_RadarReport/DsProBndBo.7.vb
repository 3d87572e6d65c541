' Defines two strongly typed tables nested in the DsProBndBo DataSet. The first holds pass/fail
' rows per fund, stock and parcel, with face value, cost and market value; the second holds dated
' unit-price history rows per stock, with who keyed each in and when. Each table wraps the base
' row collection with typed add, new-row and remove helpers, forwards base row notifications as
' typed events, and keeps each column object in a field. Those fields are bound by InitClass when
' columns are built, and rebound by name through InitVars after Clone or deserialization;
' otherwise the typed accessors would return Nothing. GetTypedTableSchema supplies the XML schema
' used for serialization, adding the DataSet schema to the caller's set unless a byte-identical
' copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Runtime.Serialization

Namespace RS_RadarReport
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SPPIPassFailReportDataTable
            Inherits Global.System.Data.TypedTableBase(Of SPPIPassFailReportRow)
            
            ''' <summary>
            ''' Raised by OnRowDeleting after the base DataTable handling, with the row cast to
            ''' SPPIPassFailReportRow and the DataRowAction, while the row can still be inspected
            ''' before it is marked deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SPPIPassFailReportRowDeleting As SPPIPassFailReportRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleted once the row is in the Deleted state, so a handler reading
            ''' its current values will get an exception and must ask for the original version.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SPPIPassFailReportRowDeleted As SPPIPassFailReportRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSPPIPassFailReportRow(ByVal row As SPPIPassFailReportRow)
                ' The row must come from this table's NewSPPIPassFailReportRow and not already be
                ' attached; Rows.Add raises the changing and changed notifications and enforces
                ' the column constraints set in InitClass.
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
                ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row
                ' succeeds; the row stays detached until Rows.Add.
                Dim rowSPPIPassFailReportRow As SPPIPassFailReportRow = CType(Me.NewRow,SPPIPassFailReportRow)
                ' Positions must follow the column order built in InitClass: index 0 HistoryDate,
                ' 4 UnitFaceValue, 7 TestResult, 8 StockName. Swapping two arguments of the same
                ' type, such as CostFC and MarketValueFC, would store silently wrong data.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostFC, MarketValueFC, TestResult, StockName}
                ' Each value is converted to its column type as it is assigned. A value that
                ' cannot be converted, or a string longer than the column MaxLength (for example a
                ' 16-character qFundCode against the limit of 15), throws before the row reaches
                ' the table.
                rowSPPIPassFailReportRow.ItemArray = columnValuesArray
                ' Adding checks AllowDBNull, so a Nothing for any of the first seven columns fails
                ' here and leaves the table unchanged.
                Me.Rows.Add(rowSPPIPassFailReportRow)
                Return rowSPPIPassFailReportRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into an instance made by CreateInstance, but
                ' that copy's column fields are unset; InitVars looks them up by name so the typed
                ' accessors work on the clone.
                Dim cln As SPPIPassFailReportDataTable = CType(MyBase.Clone,SPPIPassFailReportDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base operations such as Clone and Copy produce this typed table rather than
                ' a plain DataTable.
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
                ' Builds the nine columns in a fixed order. That order defines the ItemArray
                ' positions used by AddSPPIPassFailReportRow, so reordering here means reordering
                ' the array there.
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
                ' Every column except TestResult and StockName rejects DBNull. These two can be
                ' left empty when a row is added.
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
                ' TestResult becomes read-only once a row is attached to the table, so its value
                ' has to be supplied when the row is added, not edited afterwards.
                Me.columnTestResult.ReadOnly = true
                Me.columnTestResult.MaxLength = 20
                Me.columnStockName.MaxLength = 200
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSPPIPassFailReportRow() As SPPIPassFailReportRow
                ' The cast is valid because the base NewRow builds rows through NewRowFromBuilder.
                Return CType(Me.NewRow,SPPIPassFailReportRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base NewRow so that each row created for this table is the typed
                ' row class.
                Return New SPPIPassFailReportRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type to use when it creates typed row arrays.
                Return GetType(SPPIPassFailReportRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so plain DataTable.RowChanged subscribers are notified
                ' before the typed event.
                MyBase.OnRowChanged(e)
                ' Skips building the typed event argument when no handler is attached.
                If (Not (Me.SPPIPassFailReportRowChangedEvent) Is Nothing) Then
                    RaiseEvent SPPIPassFailReportRowChanged(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Throwing from a handler here cancels the pending change, because the base raises
                ' RowChanging before the value is committed.
                MyBase.OnRowChanging(e)
                If (Not (Me.SPPIPassFailReportRowChangingEvent) Is Nothing) Then
                    RaiseEvent SPPIPassFailReportRowChanging(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row passed on is already in the Deleted state at this point.
                MyBase.OnRowDeleted(e)
                If (Not (Me.SPPIPassFailReportRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SPPIPassFailReportRowDeleted(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the deletion takes effect, so handlers still see the row's current
                ' values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.SPPIPassFailReportRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SPPIPassFailReportRowDeleting(Me, New SPPIPassFailReportRowChangeEvent(CType(e.Row,SPPIPassFailReportRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSPPIPassFailReportRow(ByVal row As SPPIPassFailReportRow)
                ' Rows.Remove takes the row out of the table entirely instead of marking it
                ' Deleted, so no pending deletion is left for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type describes the table as a sequence of two wildcard
                ' elements plus two fixed attributes naming the DataSet namespace and this table
                ' type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProBndBo supplies the namespace and the full DataSet schema that the
                ' complex type refers to.
                Dim ds As DsProBndBo = New DsProBndBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' including none, so an inline schema is optional.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires exactly one element from the DiffGram namespace
                ' (MaxOccurs keeps its default of 1), which carries the row data.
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
                attribute2.FixedValue = "SPPIPassFailReportDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already has a schema for the same target namespace is a
                ' byte-by-byte comparison needed; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and then compared against
                        ' each existing schema in turn.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 so the same stream can be reused for each candidate
                            ' schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is a cheap filter: a candidate of 900 bytes
                            ' against 1000 is skipped with no byte reads.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the first
                                ' mismatch or when s1 is used up. Because the lengths are equal,
                                ' reaching the end of s1 means every byte matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A full match means an identical schema is already registered, so
                                ' the type is returned without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return as well, so both memory streams are closed on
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
                ' byte; the DataSet schema is then added to the caller's set.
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
                ' Names the table and builds its columns between BeginInit and EndInit, so column
                ' setup completes before the table is treated as initialised.
                MyBase.New
                Me.TableName = "LorvoVexDiminutionPriceHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies settings from an existing table without copying its columns. The
                ' comparisons dereference table.DataSet, so the source table must belong to a
                ' DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source differs from
                ' its own DataSet, so settings the source inherited stay inherited here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two culture objects with the same
                ' name count as equal and nothing is copied.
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
                ' The base constructor restores the columns from the serialized data; InitVars
                ' then rebinds the column fields, which no constructor logic has set at this
                ' point.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return the cached fields and are Nothing until InitClass or
            ''' InitVars has run.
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
            
            ''' <summary>
            ''' Hidden from designer property grids. The count includes rows marked Deleted but not
            ''' yet accepted, so it can exceed the number of live rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexDiminutionPriceHstRow
                Get
                    ' An index outside the row range throws from the row collection. The cast
                    ' holds because every row here is built through the typed row class.
                    Return CType(Me.Rows(index),LorvoVexDiminutionPriceHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a change to a row of this table is committed, with the row cast to
            ''' LorvoVexDiminutionPriceHstRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPriceHstRowChanging As LorvoVexDiminutionPriceHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a change to a row of this table has been committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPriceHstRowChanged As LorvoVexDiminutionPriceHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row of this table is marked deleted, while its current values can
            ''' still be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPriceHstRowDeleting As LorvoVexDiminutionPriceHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row of this table has been marked deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPriceHstRowDeleted As LorvoVexDiminutionPriceHstRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexDiminutionPriceHstRow(ByVal row As LorvoVexDiminutionPriceHstRow)
                ' Same contract as the other table's add: the row must be new to this table and is
                ' checked against its column constraints as it is added.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexDiminutionPriceHstRow( _
                        ByVal HistoryDate As Date,  _
                        ByVal qStockCode As String,  _
                        ByVal qMasterID As String,  _
                        ByVal DimUnitPrice As Double,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As LorvoVexDiminutionPriceHstRow
                ' The cast holds because NewRow creates the typed row; the row stays detached
                ' until it is added.
                Dim rowLorvoVexDiminutionPriceHstRow As LorvoVexDiminutionPriceHstRow = CType(Me.NewRow,LorvoVexDiminutionPriceHstRow)
                ' Order must match the column order built for this table: HistoryDate, qStockCode,
                ' qMasterID, DimUnitPrice, KeyInDate, KeyInBy. The two Date arguments and the
                ' three String arguments can be swapped without any type error.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qStockCode, qMasterID, DimUnitPrice, KeyInDate, KeyInBy}
                rowLorvoVexDiminutionPriceHstRow.ItemArray = columnValuesArray
                ' A conversion or constraint failure in the ItemArray assignment above leaves the
                ' row detached, so nothing reaches the table.
                Me.Rows.Add(rowLorvoVexDiminutionPriceHstRow)
                Return rowLorvoVexDiminutionPriceHstRow
            End Function
            
        End Class
        
    End Class
    
End Namespace
