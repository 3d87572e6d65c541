' Defines strongly typed DataTable classes nested in the DsProGenFo DataSet: one holds position
' overview rows (three required, length-limited code strings, a stock name, three required
' decimals and three read-only decimals), and the other holds product market value chart points
' keyed by ValueDate. Columns are created once in InitClass, and their fields are looked up again
' by name in InitVars whenever the base class rebuilds the schema, as after Clone or
' deserialization. The overridden row notification methods call the base first and then raise
' typed events carrying the already cast row. GetTypedTableSchema supplies the XML schema for
' serialization, adding the DataSet's schema to the caller's schema set unless a byte-identical
' copy is already present.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenFo
        Inherits System.Data.DataSet
        
        Partial Public Class LorvoVexPositionMstHst_OverviewDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexPositionMstHst_OverviewRow)
            
            ''' <summary>
            ''' Same value as Rows.Count, exposed here for convenience; Browsable(false) keeps it
            ''' out of designer property grids.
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
            ''' The cast always succeeds because NewRowFromBuilder makes every row of this table a
            ''' LorvoVexPositionMstHst_OverviewRow; an index outside 0 to Count - 1 throws from the
            ''' Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexPositionMstHst_OverviewRow
                Get
                    Return CType(Me.Rows(index),LorvoVexPositionMstHst_OverviewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed events carry the row already cast to LorvoVexPositionMstHst_OverviewRow,
            ''' together with the change action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHst_OverviewRowChanging As LorvoVexPositionMstHst_OverviewRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base RowChanged handlers have run, so the change
            ''' is already applied when typed subscribers see it.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHst_OverviewRowChanged As LorvoVexPositionMstHst_OverviewRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before the row is marked Deleted, so handlers can still read its current
            ''' values here, unlike in the Deleted event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHst_OverviewRowDeleting As LorvoVexPositionMstHst_OverviewRowChangeEventHandler
            
            ''' <summary>
            ''' By the time this fires the row state is Deleted and reading its current values
            ''' throws DeletedRowInaccessibleException; only original versions remain readable.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHst_OverviewRowDeleted As LorvoVexPositionMstHst_OverviewRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already belong to a table;
            ''' otherwise Rows.Add throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexPositionMstHst_OverviewRow(ByVal row As LorvoVexPositionMstHst_OverviewRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexPositionMstHst_OverviewRow(ByVal qStockCode As String, ByVal qFundCode As String, ByVal qProductType As String, ByVal UnitFaceValue As Decimal, ByVal UnrealisedGainsStock As Decimal, ByVal MarketValueFC As Decimal, ByVal StockName As String, ByVal UnrealisedGainsStockPerc As Decimal, ByVal MarketValuePerc As Decimal, ByVal AvgCost As Decimal) As LorvoVexPositionMstHst_OverviewRow
                Dim rowLorvoVexPositionMstHst_OverviewRow As LorvoVexPositionMstHst_OverviewRow = CType(Me.NewRow,LorvoVexPositionMstHst_OverviewRow)
                ' Order must match the column order built in InitClass: qStockCode lands in column
                ' 0 and AvgCost in column 9. A qProductType longer than 3 characters is rejected,
                ' and a Nothing string for qStockCode, qFundCode or qProductType fails the
                ' non-null rule once the row is added.
                Dim columnValuesArray() As Object = New Object() {qStockCode, qFundCode, qProductType, UnitFaceValue, UnrealisedGainsStock, MarketValueFC, StockName, UnrealisedGainsStockPerc, MarketValuePerc, AvgCost}
                rowLorvoVexPositionMstHst_OverviewRow.ItemArray = columnValuesArray
                ' The row joins the table only here, so constraint checks and the Changing/Changed
                ' events happen at this point, not while ItemArray is filled.
                Me.Rows.Add(rowLorvoVexPositionMstHst_OverviewRow)
                Return rowLorvoVexPositionMstHst_OverviewRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema, but
                ' the copy's column fields are still unset, so InitVars must bind them to the
                ' copied columns before the clone is usable.
                Dim cln As LorvoVexPositionMstHst_OverviewDataTable = CType(MyBase.Clone,LorvoVexPositionMstHst_OverviewDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base Clone and copy logic call this to get an instance of this typed table
                ' rather than a plain DataTable.
                Return New LorvoVexPositionMstHst_OverviewDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name; if a rebuilt schema lacks a column, the indexer
                ' returns Nothing and the matching field stays Nothing.
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnUnrealisedGainsStockPerc = MyBase.Columns("UnrealisedGainsStockPerc")
                Me.columnMarketValuePerc = MyBase.Columns("MarketValuePerc")
                Me.columnAvgCost = MyBase.Columns("AvgCost")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Add calls fixes the column ordinals that the ItemArray in
                ' AddLorvoVexPositionMstHst_OverviewRow depends on; reordering them silently
                ' shifts values into the wrong columns.
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqProductType = New System.Data.DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnUnitFaceValue = New System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnUnrealisedGainsStock = New System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnMarketValueFC = New System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnStockName = New System.Data.DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnUnrealisedGainsStockPerc = New System.Data.DataColumn("UnrealisedGainsStockPerc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStockPerc)
                Me.columnMarketValuePerc = New System.Data.DataColumn("MarketValuePerc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValuePerc)
                Me.columnAvgCost = New System.Data.DataColumn("AvgCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCost)
                ' Six columns are required (the three codes and the first three decimals); the
                ' string limits are 50, 15 and 3 characters, and StockName may be null but is
                ' capped at 200.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnStockName.MaxLength = 200
                ' The last three decimals are read-only, so assigning to them on a row already in
                ' the table raises ReadOnlyException.
                Me.columnUnrealisedGainsStockPerc.ReadOnly = true
                Me.columnMarketValuePerc.ReadOnly = true
                Me.columnAvgCost.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexPositionMstHst_OverviewRow() As LorvoVexPositionMstHst_OverviewRow
                ' Returns a detached row with default column values; it must be filled and passed
                ' to AddLorvoVexPositionMstHst_OverviewRow before it becomes part of the table.
                Return CType(Me.NewRow,LorvoVexPositionMstHst_OverviewRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The base class creates every row through this factory, which is what makes the
                ' casts in Item and the event overrides valid.
                Return New LorvoVexPositionMstHst_OverviewRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it builds typed row arrays.
                Return GetType(LorvoVexPositionMstHst_OverviewRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base is called first so plain RowChanged subscribers run before the typed
                ' event is raised.
                MyBase.OnRowChanged(e)
                RaiseEvent LorvoVexPositionMstHst_OverviewRowChanged(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs before the change is committed; an exception thrown by a handler of either
                ' the base or the typed event cancels the change.
                MyBase.OnRowChanging(e)
                RaiseEvent LorvoVexPositionMstHst_OverviewRowChanging(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' e.Row is already in Deleted state when the typed Deleted event is raised.
                MyBase.OnRowDeleted(e)
                RaiseEvent LorvoVexPositionMstHst_OverviewRowDeleted(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleting subscribers of both kinds see the row before it is marked Deleted.
                MyBase.OnRowDeleting(e)
                RaiseEvent LorvoVexPositionMstHst_OverviewRowDeleting(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexPositionMstHst_OverviewRow(ByVal row As LorvoVexPositionMstHst_OverviewRow)
                ' Rows.Remove acts like Delete followed by AcceptChanges, so the row is gone at
                ' once and leaves no Deleted state for a later update to act on.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type returned to the XML serializer: a sequence of any XML
                ' Schema content followed by a diffgram element, plus two fixed attributes naming
                ' the DataSet namespace and this table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 makes the schema part optional, and Decimal.MaxValue is the way
                ' XmlSchemaAny expresses an unbounded MaxOccurs.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear at least once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fresh DsProGenFo is created only to read its Namespace and, below, its
                ' serializable schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexPositionMstHst_OverviewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds schemas for the same target namespace does the
                ' code check for an identical copy; otherwise it falls through and adds the
                ' schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and reused as the reference
                        ' for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate so bytes from a longer earlier
                            ' schema cannot linger.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for candidates that
                            ' cannot match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams in step and stops at the first differing
                                ' byte or at the end of s1; for example, two 900-byte schemas that
                                ' differ at byte 412 leave s1.Position at 413, not 900.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the set
                                ' already has this schema and it is not added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs even on the early return, so both streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, including when a different schema
                ' with the same target namespace is present; both then remain in the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
            
            ''' <summary>
            ''' Field bound to the ValueDate column, returned by ValueDateColumn.
            ''' </summary>
            Private columnValueDate As System.Data.DataColumn
            
            ''' <summary>
            ''' Field bound to the ProductMarketValue column, returned by ProductMarketValueColumn.
            ''' </summary>
            Private columnProductMarketValue As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexNavTwrrHstProductMarketValueChartData"
                ' BeginInit and EndInit bracket column creation so the table finishes its
                ' initialization once, after InitClass has added every column.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                ' Builds a typed shell from an untyped table; only table-level settings are
                ' copied, not columns or rows. table.DataSet must not be Nothing, because each
                ' comparison below reads from it.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where they differ from the
                ' owning DataSet, so values that match it stay inherited rather than being set
                ' explicitly.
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
                ' The base constructor restores columns and rows from the serialized data;
                ' InitVars then binds the column fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProductMarketValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnProductMarketValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Mirrors Rows.Count and, like the other table's Count, is hidden from
                    ' designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexNavTwrrHstProductMarketValueChartDataRow
                Get
                    ' The cast holds only for rows created through this table's row factory; an
                    ' out-of-range index throws from the Rows collection.
                    Return CType(Me.Rows(index),pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This event is raised with the row cast to
            ''' pLorvoVexNavTwrrHstProductMarketValueChartDataRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexNavTwrrHstProductMarketValueChartDataRowChanging As pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
