' Defines two strongly typed DataTable classes nested in the DsProGenFo DataSet. One holds
' per-stock position rows: three codes, a name, face value, gains, market values and average cost.
' The other holds dated product market values. Each table keeps its DataColumn objects in fields,
' and InitVars refills those fields by column name after cloning or deserialization so the typed
' column properties stay valid. Rows are built through NewRowFromBuilder, so the indexer and event
' overrides can cast every row to the typed row class. GetTypedTableSchema supplies the XML schema
' for serialization and adds the DataSet schema to the caller's schema set unless an identical
' copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_UtilityService
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class LorvoVexPositionMstHst_OverviewDataTable
            Inherits TypedTableBase(Of LorvoVexPositionMstHst_OverviewRow)
            
            ''' <summary>
            ''' Wraps an existing untyped table by copying its name, prefix and minimum capacity.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the parent
            ''' DataSet's, so settings the table merely inherits keep following the DataSet. The
            ''' constructor reads table.DataSet, so a table that belongs to no DataSet makes it fail
            ''' with a NullReferenceException. It copies no columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Assigning CaseSensitive marks it as set on the table itself, which would stop it
                ' tracking later changes to the DataSet's setting; the comparison avoids that when
                ' the values already agree.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name; for example "en-US" on both sides leaves
                ' the table's Locale untouched.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns from the serialized data. InitVars must
            ''' follow it so the cached column fields point at those restored columns; otherwise
            ''' every typed column property would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each typed column property returns the column field set by InitClass or InitVars.
            ''' This lets callers use a column object, rather than a string name, in row indexers,
            ''' expressions and sorts.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockPercColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStockPerc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValuePercColumn() As DataColumn
                Get
                    Return Me.columnMarketValuePerc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AvgCostColumn() As DataColumn
                Get
                    Return Me.columnAvgCost
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows marked Deleted until changes are accepted, so this can
            ''' exceed the number of live rows. Browsable(false) keeps it out of designer property
            ''' grids.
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
            ''' The cast cannot fail for rows created by this table, because NewRowFromBuilder makes
            ''' every row the typed class. An index outside 0 to Count - 1 throws from the
            ''' underlying row collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexPositionMstHst_OverviewRow
                Get
                    Return CType(Me.Rows(index),LorvoVexPositionMstHst_OverviewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row that must come from this table's NewRow; a row that already belongs to
            ''' another table is rejected with an ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexPositionMstHst_OverviewRow(ByVal row As LorvoVexPositionMstHst_OverviewRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from positional values and adds it to the table. For example, a call
            ''' with "ABC", "F1" and "EQ" puts "ABC" in qStockCode, "F1" in qFundCode and "EQ" in
            ''' qProductType. Column constraints apply on assignment, so a four-character product
            ''' type fails the MaxLength of 3. The read-only AvgCost and percentage columns accept
            ''' values here because the row is still new.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexPositionMstHst_OverviewRow(ByVal qStockCode As String, ByVal qFundCode As String, ByVal qProductType As String, ByVal UnitFaceValue As Decimal, ByVal UnrealisedGainsStock As Decimal, ByVal MarketValueFC As Decimal, ByVal StockName As String, ByVal UnrealisedGainsStockPerc As Decimal, ByVal MarketValuePerc As Decimal, ByVal AvgCost As Decimal) As LorvoVexPositionMstHst_OverviewRow
                Dim rowLorvoVexPositionMstHst_OverviewRow As LorvoVexPositionMstHst_OverviewRow = CType(Me.NewRow,LorvoVexPositionMstHst_OverviewRow)
                ' The array order must match the column order set in InitClass. Reordering the
                ' parameters without reordering the columns would silently store values in the
                ' wrong columns, or fail to convert a string into a Decimal column.
                Dim columnValuesArray() As Object = New Object() {qStockCode, qFundCode, qProductType, UnitFaceValue, UnrealisedGainsStock, MarketValueFC, StockName, UnrealisedGainsStockPerc, MarketValuePerc, AvgCost}
                rowLorvoVexPositionMstHst_OverviewRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLorvoVexPositionMstHst_OverviewRow)
                Return rowLorvoVexPositionMstHst_OverviewRow
            End Function
            
            ''' <summary>
            ''' The base Clone builds the new table through CreateInstance and copies the schema.
            ''' InitVars then binds the clone's column fields to the clone's own columns, not to
            ''' this table's.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As LorvoVexPositionMstHst_OverviewDataTable = CType(MyBase.Clone,LorvoVexPositionMstHst_OverviewDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and Copy call this to get an empty instance of the typed class, not a
            ''' plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New LorvoVexPositionMstHst_OverviewDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name; the string-keyed Columns indexer returns Nothing for
            ''' an unknown name. A column renamed in InitClass must therefore be renamed here as
            ''' well, or its typed property silently becomes Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
                ' The order of Columns.Add fixes each column's position, and ItemArray and the
                ' positional AddLorvoVexPositionMstHst_OverviewRow overload both rely on it.
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnStockName = New DataColumn("StockName", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnUnrealisedGainsStockPerc = New DataColumn("UnrealisedGainsStockPerc", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStockPerc)
                Me.columnMarketValuePerc = New DataColumn("MarketValuePerc", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValuePerc)
                Me.columnAvgCost = New DataColumn("AvgCost", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCost)
                ' AllowDBNull false on the three codes and the first three Decimal columns means a
                ' row missing any of them is rejected with NoNullAllowedException when it is
                ' added.
                Me.columnqStockCode.AllowDBNull = false
                ' MaxLength is checked whenever a value is set. For example, a qFundCode of 16
                ' characters or a qProductType such as "ABCD" throws an ArgumentException.
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                ' StockName is the only text column that may be null, and it is capped at 200
                ' characters.
                Me.columnStockName.MaxLength = 200
                ' These three columns accept values while a row is new. Once a row has committed
                ' values, assigning to them raises ReadOnlyException.
                Me.columnUnrealisedGainsStockPerc.ReadOnly = true
                Me.columnMarketValuePerc.ReadOnly = true
                Me.columnAvgCost.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that already has this table's schema. It joins the table only
            ''' when passed to AddLorvoVexPositionMstHst_OverviewRow, and its non-null columns must
            ''' be filled in before then.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexPositionMstHst_OverviewRow() As LorvoVexPositionMstHst_OverviewRow
                Return CType(Me.NewRow,LorvoVexPositionMstHst_OverviewRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow and row loading both call this, so every row in the table is the
            ''' typed class. The casts in Item and in the row-event overrides depend on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New LorvoVexPositionMstHst_OverviewRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to use when it creates typed row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LorvoVexPositionMstHst_OverviewRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so plain RowChanged handlers fire before the typed event.
            ''' The typed event is raised only when a handler is attached, and it passes the same
            ''' row and DataRowAction.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexPositionMstHst_OverviewRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionMstHst_OverviewRowChanged(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' RowChanging fires before the change is applied, so an exception thrown by a handler
            ''' here stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexPositionMstHst_OverviewRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionMstHst_OverviewRowChanging(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time RowDeleted fires, the row is in the Deleted state and reading its
            ''' current values throws, so handlers should use the row's original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexPositionMstHst_OverviewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionMstHst_OverviewRowDeleted(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' RowDeleting fires while the row's values can still be read, which makes this the
            ''' last point to inspect the row before deletion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexPositionMstHst_OverviewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionMstHst_OverviewRowDeleting(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and drops it from the collection at once, leaving no
            ''' Deleted row. An adapter update therefore has no delete to send for it, unlike
            ''' calling Delete on the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexPositionMstHst_OverviewRow(ByVal row As LorvoVexPositionMstHst_OverviewRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XML schema provider for the typed table. It describes the table as a
            ''' complex type: an unbounded, optional run of XML Schema elements followed by one
            ''' required diffgram element. Two fixed attributes carry the DataSet namespace and the
            ''' table type name. It also makes sure the DataSet's own schema is in the caller's
            ''' schema set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its namespace and serializable
                ' schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs, so any
                ' number of schema elements may appear.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the diffgram element required; MaxOccurs keeps its default of
                ' 1.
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
                ' When the set already has schemas under the same target namespace, each one is
                ' serialized and compared byte for byte with this DataSet's schema. The method
                ' returns early on an exact match so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate, so it is emptied before the next
                            ' schema is written into it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for most mismatches. For
                            ' example, a 1200-byte schema against a 1180-byte candidate is
                            ' rejected at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first unequal byte or at the end of s1. Because the
                                ' lengths are equal, reaching the end means every byte matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return and any exception during writing.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the set matches exactly, including the case where a
                ' different schema already uses the same target namespace.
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
            Inherits TypedTableBase(Of pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
            
            ''' <summary>
            ''' Sets the table name, then brackets InitClass with BeginInit and EndInit so the
            ''' column setup is treated as one initialization.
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
            
            ''' <summary>
            ''' Same wrapping rules as the position table: only settings that differ from the parent
            ''' DataSet's are copied, and the table passed in must belong to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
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
            
            ''' <summary>
            ''' As in the position table, InitVars must run after the base restores the columns, or
            ''' the typed column properties would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Typed access to the ValueDate and ProductMarketValue columns, which come from the
            ''' fields bound by InitClass or InitVars.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProductMarketValueColumn() As DataColumn
                Get
                    Return Me.columnProductMarketValue
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
