' Two typed tables live inside the DsProGenFo DataSet: one holds per-stock position rows with ten
' typed columns, and the other holds chart points made of a value date and a product market value.
' Each table builds its DataColumns in InitClass and keeps references to them in fields, which
' InitVars refreshes by name after cloning or deserialization. Typed add, remove and indexer
' helpers cast to the row class, which is valid because NewRowFromBuilder makes every row of that
' class. The base DataTable row notifications are passed on as typed events, and
' GetTypedTableSchema gives the XML schema used when a table is serialized by itself.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class LorvoVexPositionMstHst_OverviewDataTable
            Inherits TypedTableBase(Of LorvoVexPositionMstHst_OverviewRow)
            
            ''' <summary>
            ''' Rows.Count also counts rows that have been deleted but not yet accepted, because
            ''' those rows stay in the collection in the Deleted state until AcceptChanges runs.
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
            ''' The cast always succeeds because NewRowFromBuilder creates every row of this table
            ''' as the typed row class. An index outside 0 to Count - 1 throws from the underlying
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
            ''' The four typed events are raised from the OnRow* overrides below, each one after the
            ''' base handler has run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHst_OverviewRowChanging As LorvoVexPositionMstHst_OverviewRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHst_OverviewRowChanged As LorvoVexPositionMstHst_OverviewRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHst_OverviewRowDeleting As LorvoVexPositionMstHst_OverviewRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHst_OverviewRowDeleted As LorvoVexPositionMstHst_OverviewRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not be attached yet. Adding a
            ''' row that belongs to another table, or adding the same row twice, makes Rows.Add
            ''' throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexPositionMstHst_OverviewRow(ByVal row As LorvoVexPositionMstHst_OverviewRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexPositionMstHst_OverviewRow( _
                        ByVal qStockCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qProductType As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal UnrealisedGainsStock As Decimal,  _
                        ByVal MarketValueFC As Decimal,  _
                        ByVal StockName As String,  _
                        ByVal UnrealisedGainsStockPerc As Decimal,  _
                        ByVal MarketValuePerc As Decimal,  _
                        ByVal AvgCost As Decimal) As LorvoVexPositionMstHst_OverviewRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail.
                Dim rowLorvoVexPositionMstHst_OverviewRow As LorvoVexPositionMstHst_OverviewRow = CType(Me.NewRow,LorvoVexPositionMstHst_OverviewRow)
                ' The values are matched to columns by position, not by name: qStockCode goes to
                ' ordinal 0 and AvgCost to ordinal 9, in the order InitClass adds them. Reordering
                ' the parameters or the columns silently puts values in the wrong fields.
                Dim columnValuesArray() As Object = New Object() {qStockCode, qFundCode, qProductType, UnitFaceValue, UnrealisedGainsStock, MarketValueFC, StockName, UnrealisedGainsStockPerc, MarketValuePerc, AvgCost}
                rowLorvoVexPositionMstHst_OverviewRow.ItemArray = columnValuesArray
                ' Adding the row raises RowChanging and RowChanged with the Add action, so the
                ' typed Changing and Changed events fire here before the row is returned.
                Me.Rows.Add(rowLorvoVexPositionMstHst_OverviewRow)
                Return rowLorvoVexPositionMstHst_OverviewRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the structure but none of the rows, and it builds the copy
                ' through CreateInstance, which makes this cast valid.
                Dim cln As LorvoVexPositionMstHst_OverviewDataTable = CType(MyBase.Clone,LorvoVexPositionMstHst_OverviewDataTable)
                ' InitVars points the column fields at the clone's own columns, so the clone's
                ' accessors don't refer to columns of the source table.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy use this to make the new instance, so copies keep the
                ' typed class instead of becoming a plain DataTable.
                Return New LorvoVexPositionMstHst_OverviewDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name. If a name is missing, for example after a schema
                ' change, the lookup returns Nothing and the matching field is left as Nothing.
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
                ' The order of the Columns.Add calls sets each column's ordinal, and the value
                ' array in AddLorvoVexPositionMstHst_OverviewRow depends on that order.
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                ' Each Add gives the next ordinal, from 0 for qStockCode to 9 for AvgCost.
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnStockName = New DataColumn("StockName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnUnrealisedGainsStockPerc = New DataColumn("UnrealisedGainsStockPerc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStockPerc)
                Me.columnMarketValuePerc = New DataColumn("MarketValuePerc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValuePerc)
                Me.columnAvgCost = New DataColumn("AvgCost", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCost)
                ' The key text columns and the first three decimal columns reject DBNull, so
                ' adding a row that leaves one of them null fails. The length limits are enforced
                ' when a value is set, so, for example, a qProductType longer than 3 characters is
                ' rejected.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                ' StockName is the only text column that allows null, so it has a length limit of
                ' 200 but no not-null rule.
                Me.columnStockName.MaxLength = 200
                ' These three decimal columns are read-only, so their values cannot be changed
                ' once the row is in the table. They are meant to be filled by the positional add
                ' or by loading.
                Me.columnUnrealisedGainsStockPerc.ReadOnly = true
                Me.columnMarketValuePerc.ReadOnly = true
                Me.columnAvgCost.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexPositionMstHst_OverviewRow() As LorvoVexPositionMstHst_OverviewRow
                ' The row is returned detached, and it appears in Rows only after it is passed to
                ' AddLorvoVexPositionMstHst_OverviewRow.
                Return CType(Me.NewRow,LorvoVexPositionMstHst_OverviewRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this for every row it creates, which is what lets the indexer,
                ' Add and the event wrappers cast to the typed row.
                Return New LorvoVexPositionMstHst_OverviewRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reporting the row type lets the base table make arrays of the typed row class.
                Return GetType(LorvoVexPositionMstHst_OverviewRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so listeners on the untyped RowChanged event are
                ' notified before listeners on the typed event.
                MyBase.OnRowChanged(e)
                ' e.Action is passed along unchanged, so handlers can tell an Add from a Change,
                ' Delete or Commit.
                RaiseEvent LorvoVexPositionMstHst_OverviewRowChanged(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' RowChanging fires before the new values are in place, which lets handlers
                ' inspect the proposed change.
                RaiseEvent LorvoVexPositionMstHst_OverviewRowChanging(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By the time this fires, the row is already in the Deleted state.
                RaiseEvent LorvoVexPositionMstHst_OverviewRowDeleted(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' This fires before the deletion takes effect, so the row's current values can
                ' still be read.
                RaiseEvent LorvoVexPositionMstHst_OverviewRowDeleting(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexPositionMstHst_OverviewRow(ByVal row As LorvoVexPositionMstHst_OverviewRow)
                ' Rows.Remove takes the row out at once instead of marking it Deleted, so no
                ' deleted row is kept for a later database update. Calling Delete on the row keeps
                ' that record.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The type describes the serialized table as a sequence of open-content elements,
                ' plus two fixed attributes that name the DataSet namespace and the table class.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A temporary DsProGenFo instance is made only to read its namespace and its
                ' serializable schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The first wildcard accepts any number of schema elements, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard has MinOccurs 1, so at least one diffgram element must
                ' follow the schema part.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexPositionMstHst_OverviewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Before the DataSet schema is added, the set is checked for a schema with the
                ' same target namespace that serializes to the same bytes, so repeated calls don't
                ' add duplicates.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reset for each candidate, while s1 keeps the serialized
                            ' DataSet schema for every comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas with different byte lengths can't match, so the byte-by-byte
                            ' loop runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first byte that differs or at the end of
                                ' s1. Reaching the end means every byte matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' An exact match means the schema is already in the set, so the
                                ' type is returned without adding it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no identical schema was found. A schema with the same
                ' namespace but different content is added next to the existing one.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
            Inherits TypedTableBase(Of pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass, so the column setup is applied as one batch
            ''' when EndInit runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexNavTwrrHstProductMarketValueChartData"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when they differ from the
                ' owning DataSet, so settings that match are still taken from whichever DataSet
                ' later holds this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two culture objects with the same
                ' name count as equal.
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
                ' The base constructor rebuilds the columns and rows from the serialized data, and
                ' InitVars then links the column fields to them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    ' This returns the field set by InitClass or InitVars. It is Nothing if the
                    ' table has no column named ValueDate.
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProductMarketValueColumn() As DataColumn
                Get
                    ' This is the cached ProductMarketValue column, linked by name in the same way
                    ' as ValueDateColumn.
                    Return Me.columnProductMarketValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' As with the position table, rows that are deleted but not yet accepted are
                    ' included in this count.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexNavTwrrHstProductMarketValueChartDataRow
                Get
                    ' The cast holds because this table's rows are all created as the typed chart
                    ' row class.
                    Return CType(Me.Rows(index),pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This event mirrors the base RowChanging notification and passes the row already cast
            ''' to the chart row type.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexNavTwrrHstProductMarketValueChartDataRowChanging As pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
