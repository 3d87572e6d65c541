' Holds two typed ADO.NET tables nested in the DsProGenFo dataset: the rest of a ten-column
' position overview table and the start of a two-column date and market value table. Rows come
' from NewRow, which calls NewRowFromBuilder, so every row stored is a typed row and the typed
' indexer can cast safely. InitClass builds the columns and their constraints when a table is
' constructed, and InitVars binds the column fields by name after cloning or deserialization. The
' row-event overrides raise typed events after the base DataTable events. GetTypedTableSchema
' supplies the XML schema for serialization and adds the dataset schema to the caller's set only
' when an identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexPositionMstHst_OverviewDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionMstHst_OverviewRow)
            
            ''' <summary>
            ''' Reads the live Rows collection, so the value reflects adds and removes at once.
            ''' Browsable(false) hides it from designer property grids.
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
            ''' The cast cannot fail, because NewRowFromBuilder makes every row of this table a
            ''' typed row. An index outside 0 to Count-1 throws from the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexPositionMstHst_OverviewRow
                Get
                    Return CType(Me.Rows(index),LorvoVexPositionMstHst_OverviewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This event and the three below are raised only by the matching On... overrides, and
            ''' only when at least one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHst_OverviewRowChanging As LorvoVexPositionMstHst_OverviewRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHst_OverviewRowChanged As LorvoVexPositionMstHst_OverviewRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHst_OverviewRowDeleting As LorvoVexPositionMstHst_OverviewRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHst_OverviewRowDeleted As LorvoVexPositionMstHst_OverviewRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add throws if the row already belongs to this table or to another table, so
            ''' pass only a row from NewLorvoVexPositionMstHst_OverviewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexPositionMstHst_OverviewRow(ByVal row As LorvoVexPositionMstHst_OverviewRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow goes through NewRowFromBuilder, so the row is already the typed subclass
                ' and the cast holds.
                Dim rowLorvoVexPositionMstHst_OverviewRow As LorvoVexPositionMstHst_OverviewRow = CType(Me.NewRow,LorvoVexPositionMstHst_OverviewRow)
                ' The array order must match the column order built in InitClass: qStockCode at
                ' index 0 through AvgCost at index 9. Reordering columns there without changing
                ' this array would put values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qStockCode, qFundCode, qProductType, UnitFaceValue, UnrealisedGainsStock, MarketValueFC, StockName, UnrealisedGainsStockPerc, MarketValuePerc, AvgCost}
                ' Each value is checked against its column's DataType as it is assigned. A Nothing
                ' entry takes the column default, which is DBNull because no defaults are set.
                rowLorvoVexPositionMstHst_OverviewRow.ItemArray = columnValuesArray
                ' The non-null constraints are enforced here. A Nothing qStockCode, qFundCode or
                ' qProductType reaches this line as DBNull and makes the add fail.
                Me.Rows.Add(rowLorvoVexPositionMstHst_OverviewRow)
                Return rowLorvoVexPositionMstHst_OverviewRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance. InitVars then rebinds the
                ' clone's column fields by name, so they refer to the clone's own columns.
                Dim cln As LorvoVexPositionMstHst_OverviewDataTable = CType(MyBase.Clone,LorvoVexPositionMstHst_OverviewDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base class create copies as this typed subclass rather than as a plain
                ' DataTable.
                Return New LorvoVexPositionMstHst_OverviewDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name. A name absent from Columns leaves its field as Nothing
            ''' instead of throwing, so these names must match InitClass exactly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            ''' <summary>
            ''' Creates the ten columns in the order that fixes the ItemArray indexes used by
            ''' AddLorvoVexPositionMstHst_OverviewRow, and then applies the constraints.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnUnrealisedGainsStock = New Global.System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnUnrealisedGainsStockPerc = New Global.System.Data.DataColumn("UnrealisedGainsStockPerc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStockPerc)
                Me.columnMarketValuePerc = New Global.System.Data.DataColumn("MarketValuePerc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValuePerc)
                Me.columnAvgCost = New Global.System.Data.DataColumn("AvgCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCost)
                ' Null is rejected for the three codes and the first three decimal columns.
                ' MaxLength rejects longer strings; for example, a four-character qProductType
                ' exceeds its limit of 3.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnStockName.MaxLength = 50
                ' These three columns can be filled while a row is built, as the ten-argument Add
                ' does, but they cannot be changed once the row is in the table.
                Me.columnUnrealisedGainsStockPerc.ReadOnly = true
                Me.columnMarketValuePerc.ReadOnly = true
                Me.columnAvgCost.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row. It is not counted or stored until it is passed to
            ''' AddLorvoVexPositionMstHst_OverviewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexPositionMstHst_OverviewRow() As LorvoVexPositionMstHst_OverviewRow
                Return CType(Me.NewRow,LorvoVexPositionMstHst_OverviewRow)
            End Function
            
            ''' <summary>
            ''' This hook is why NewRow and data loading produce typed rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LorvoVexPositionMstHst_OverviewRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it creates row arrays for this
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexPositionMstHst_OverviewRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so plain DataTable RowChanged handlers run before the
            ''' typed event. The null test on the event's backing field skips building event
            ''' arguments when nothing is listening.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexPositionMstHst_OverviewRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionMstHst_OverviewRowChanged(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the changing phase. An exception thrown by a handler propagates out
            ''' of the change call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexPositionMstHst_OverviewRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionMstHst_OverviewRowChanging(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Typed event for a row that has been deleted; it is raised after the base
            ''' notification.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexPositionMstHst_OverviewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionMstHst_OverviewRowDeleted(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Typed event raised before a row is deleted, after the base notification.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexPositionMstHst_OverviewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionMstHst_OverviewRowDeleting(Me, New LorvoVexPositionMstHst_OverviewRowChangeEvent(CType(e.Row,LorvoVexPositionMstHst_OverviewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out completely rather than marking it Deleted, so no
            ''' pending delete stays in the table's change tracking.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexPositionMstHst_OverviewRow(ByVal row As LorvoVexPositionMstHst_OverviewRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by XmlSchemaProviderAttribute for XML serialization. It returns a complex type
            ''' that points at the dataset schema and registers that schema in xs at most once per
            ''' identical content.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and serializable
                ' schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' Allows any number of elements, from zero upward, from the XML Schema namespace;
                ' Decimal.MaxValue stands for an unbounded count. Lax processing validates them
                ' only where a definition is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires at least one diffgram element, which carries the table's rows and
                ' changes.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' These fixed attributes identify the owning dataset namespace and this table's
                ' type name to the consumer of the schema.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexPositionMstHst_OverviewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas are compared only when xs already holds one with the same target
                ' namespace; otherwise the dataset schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1. Each candidate is written
                        ' into s2, which is emptied with SetLength(0) and reused.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter before the byte-by-byte
                            ' comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end of s1. For
                                ' example, two 1200-byte schemas that differ at byte 40 stop at
                                ' position 41, not 1200, so the loop moves to the next candidate.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means the schemas are identical, so the type is
                                ' returned without adding a duplicate schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' streams are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema exists, including when the target namespace was
                ' absent.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
            
            ''' <summary>
            ''' Bound by InitClass on construction and by InitVars after deserialization; returned
            ''' by ValueDateColumn.
            ''' </summary>
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnProductMarketValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name and then builds the columns between BeginInit and EndInit, so
            ''' the setup is treated as one initialization batch.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexNavTwrrHstProductMarketValueChartData"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings but no columns or rows from an existing table.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ''' table's dataset, so they otherwise inherit from whatever dataset this table joins.
            ''' The source must belong to a DataSet, or the comparisons throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string form rather than by reference.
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
                ' The base constructor restores the table from serialized data. InitVars must
                ' follow so the column fields point at the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field bound by InitClass or InitVars, which is Nothing if no
                    ' column has that name.
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProductMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    ' Same binding rule as ValueDateColumn.
                    Return Me.columnProductMarketValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Live row count, hidden from designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexNavTwrrHstProductMarketValueChartDataRow
                Get
                    ' The cast holds as long as rows are created through this table's own row
                    ' factory.
                    Return CType(Me.Rows(index),pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row of this table changes, when a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexNavTwrrHstProductMarketValueChartDataRowChanging As pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
