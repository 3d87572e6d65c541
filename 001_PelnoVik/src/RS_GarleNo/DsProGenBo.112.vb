' Defines a strongly typed DataTable nested in a DataSet subclass that lists fund, stock and agent
' codes and names with unit, cost and value totals and a current price, plus a second typed table
' for position transactions whose fields each hold one DataColumn reference. The listing table
' keeps its DataColumn objects in fields: InitClass creates the ten columns with their types and
' string lengths, while InitVars looks them up again by name after deserialization or Clone, so
' the column properties refer to the table's own columns. Rows are produced through
' NewRowFromBuilder as the typed row class, which is what lets Item, the add methods and the four
' row-event overrides cast rows without checks. The event overrides let the base class notify
' first, then raise matching typed events. GetTypedTableSchema supplies the XML schema used when
' the table is serialized, and adds the DataSet's schema to the caller's set only when no
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_ClientViewListingDataTable
            Inherits System.Data.TypedTableBase(Of sp_ClientViewListingRow)
            
            ''' <summary>
            ''' Deserialization constructor: the base class rebuilds columns and rows from the
            ''' serialized info, and InitVars must follow so the column fields point at those
            ''' rebuilt columns; skipping it would leave every column property returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field cached by InitClass or InitVars instead of
            ''' searching Columns by name, so it costs no lookup but is only valid once one of those
            ''' methods has run on this instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAgentName
                End Get
            End Property
            
            ''' <summary>
            ''' TotalUnit, TotalCost and TotalValue are typed Decimal in InitClass, so values stored
            ''' here keep exact decimal digits rather than binary floating-point approximations.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalUnitColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTotalUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalCostColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTotalCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTotalValue
                End Get
            End Property
            
            ''' <summary>
            ''' PriceCurr is the one Double column, unlike the Decimal totals, so code that combines
            ''' it with them has to convert between the two types.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count, which still includes rows marked Deleted until AcceptChanges
            ''' runs; Browsable(false) keeps it out of designer property grids.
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
            ''' Casts the row at the given position to the typed row, which holds because every row
            ''' comes from NewRowFromBuilder; an index outside 0 to Count minus 1 throws from the
            ''' Rows collection, so with three rows, index 3 fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_ClientViewListingRow
                Get
                    Return CType(Me.Rows(index),sp_ClientViewListingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the On* overrides below, after the base class
            ''' has run its own handlers, and carry the typed row together with the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ClientViewListingRowChanging As sp_ClientViewListingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ClientViewListingRowChanged As sp_ClientViewListingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ClientViewListingRowDeleting As sp_ClientViewListingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ClientViewListingRowDeleted As sp_ClientViewListingRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that already exists; the row must come from this table's NewRow and not
            ''' yet belong to any table, otherwise the Rows collection throws ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_ClientViewListingRow(ByVal row As sp_ClientViewListingRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a detached typed row, fills it by column position and adds it, returning the
            ''' row so the caller can keep editing it; the parameter order must match the column
            ''' order set in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_ClientViewListingRow(ByVal FundCode As String, ByVal StockCode As String, ByVal AgentCode As String, ByVal FundName As String, ByVal StockName As String, ByVal AgentName As String, ByVal TotalUnit As Decimal, ByVal TotalCost As Decimal, ByVal TotalValue As Decimal, ByVal PriceCurr As Double) As sp_ClientViewListingRow
                Dim rowsp_ClientViewListingRow As sp_ClientViewListingRow = CType(Me.NewRow,sp_ClientViewListingRow)
                ' Positions in this array line up with the column ordinals created in InitClass,
                ' for example TotalUnit is the seventh value and lands at index 6, the TotalUnit
                ' column; reordering columns there without changing this order would put values
                ' into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {FundCode, StockCode, AgentCode, FundName, StockName, AgentName, TotalUnit, TotalCost, TotalValue, PriceCurr}
                ' Assigning ItemArray converts each value to its column's type and checks string
                ' lengths, so a FundCode longer than 15 characters throws here before the row
                ' reaches the table.
                rowsp_ClientViewListingRow.ItemArray = columnValuesArray
                ' Adding the row fires RowChanging and RowChanged with the Add action, which the
                ' overrides below forward as the typed events.
                Me.Rows.Add(rowsp_ClientViewListingRow)
                Return rowsp_ClientViewListingRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure without rows and builds the new table through
            ''' CreateInstance, which is why the cast to the typed table succeeds; InitVars then
            ''' points the clone's fields at its own columns, not the source table's.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As sp_ClientViewListingDataTable = CType(MyBase.Clone,sp_ClientViewListingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class create this typed table, not a plain DataTable, whenever it
            ''' copies the table, as in Clone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New sp_ClientViewListingDataTable()
            End Function
            
            ''' <summary>
            ''' Re-reads each cached column by name from Columns; a lookup by a name that is not
            ''' present yields Nothing, so renaming a column in InitClass without renaming it here
            ''' leaves that field unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnFundCode = MyBase.Columns("FundCode")
                Me.columnStockCode = MyBase.Columns("StockCode")
                Me.columnAgentCode = MyBase.Columns("AgentCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnAgentName = MyBase.Columns("AgentName")
                Me.columnTotalUnit = MyBase.Columns("TotalUnit")
                Me.columnTotalCost = MyBase.Columns("TotalCost")
                Me.columnTotalValue = MyBase.Columns("TotalValue")
                Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            End Sub
            
            ''' <summary>
            ''' Creates the ten columns in a fixed order that defines the ordinals the value-based
            ''' add method depends on; none is made unique or non-nullable, so duplicate rows and
            ''' DBNull values are accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column takes a name, a data type, no expression and Element mapping, so it
                ' is written as a child element rather than an attribute in the table's XML form.
                Me.columnFundCode = New System.Data.DataColumn("FundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCode)
                Me.columnStockCode = New System.Data.DataColumn("StockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCode)
                Me.columnAgentCode = New System.Data.DataColumn("AgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentCode)
                Me.columnFundName = New System.Data.DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnStockName = New System.Data.DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnAgentName = New System.Data.DataColumn("AgentName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentName)
                Me.columnTotalUnit = New System.Data.DataColumn("TotalUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalUnit)
                Me.columnTotalCost = New System.Data.DataColumn("TotalCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalCost)
                Me.columnTotalValue = New System.Data.DataColumn("TotalValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalValue)
                Me.columnPriceCurr = New System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                ' Length limits apply only to the six string columns: 15 for FundCode and
                ' AgentCode, 350 for FundName and 50 for StockCode, StockName and AgentName; any
                ' longer value throws when assigned.
                Me.columnFundCode.MaxLength = 15
                Me.columnStockCode.MaxLength = 50
                Me.columnAgentCode.MaxLength = 15
                Me.columnFundName.MaxLength = 350
                Me.columnStockName.MaxLength = 50
                Me.columnAgentName.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with default values; it is not part of the table until
            ''' passed to the add method that takes a row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_ClientViewListingRow() As sp_ClientViewListingRow
                Return CType(Me.NewRow,sp_ClientViewListingRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow, so every row this table creates is the typed row class;
            ''' this is what makes the casts in Item, the add methods and the event overrides safe.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New sp_ClientViewListingRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable, which uses it when it has to
            ''' create arrays of this table's rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_ClientViewListingRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first so ordinary RowChanged handlers see the change before
            ''' subscribers to the typed event do.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent sp_ClientViewListingRowChanged(Me, New sp_ClientViewListingRowChangeEvent(CType(e.Row,sp_ClientViewListingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed; a handler on either the base or the typed event
            ''' that throws stops the pending change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_ClientViewListingRowChanging(Me, New sp_ClientViewListingRowChangeEvent(CType(e.Row,sp_ClientViewListingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Forwards the base RowDeleted notification as the typed deleted event, with the same
            ''' typed row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_ClientViewListingRowDeleted(Me, New sp_ClientViewListingRowChangeEvent(CType(e.Row,sp_ClientViewListingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a row is deleted, letting typed subscribers inspect the row while its
            ''' values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_ClientViewListingRowDeleting(Me, New sp_ClientViewListingRowChangeEvent(CType(e.Row,sp_ClientViewListingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removing discards the row from the collection instead of only marking it Deleted, so
            ''' no pending deletion remains for a later update, although the deleting and deleted
            ''' events still fire.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_ClientViewListingRow(ByVal row As sp_ClientViewListingRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table's XML form as a complex type whose sequence is any number of XML
            ''' Schema elements followed by at least one diffgram element, with fixed namespace and
            ''' tableTypeName attributes; it also makes sure the DataSet's schema is present in the
            ''' set passed in.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' A MinOccurs of zero and the largest Decimal as MaxOccurs let the schema section
                ' appear any number of times, including not at all.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs of 1 with MaxOccurs left at its default of 1 requires exactly one
                ' diffgram element after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed value names the typed table class, so a reader of the schema can tell
                ' which table type the XML belongs to.
                attribute2.FixedValue = "sp_ClientViewListingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for the DataSet's target namespace, they are
                ' compared byte for byte with this one, so the same schema is not added twice when
                ' several tables are described into one set.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written to s1 once, while each existing schema
                        ' is written into s2, which SetLength(0) empties at the start of every
                        ' pass.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for any schema that
                            ' cannot be identical.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together while bytes match, ending at the
                                ' first mismatch or at the end of s1; with two 10-byte streams
                                ' that differ at the fourth byte, s1 stops at position 4, not 10,
                                ' and the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already in the set and the type is returned without
                                ' adding anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set or no existing schema matched
                ' byte for byte, so the DataSet's schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexPositionTrnDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' The class attribute points XML serialization at a GetTypedTableSchema method, as the
            ''' listing table does; each field declared below holds the DataColumn reference for one
            ''' column of this transaction table.
            ''' </summary>
            Private columnqEventTrxID As System.Data.DataColumn
            
            Private columnqTrnCode As System.Data.DataColumn
            
            Private columnqProductType As System.Data.DataColumn
            
            Private columnRemarks As System.Data.DataColumn
            
            Private columnSettleID As System.Data.DataColumn
            
            Private columnSettleGroup As System.Data.DataColumn
            
            Private columnqVoucherID As System.Data.DataColumn
            
            Private columnMasterBuyID As System.Data.DataColumn
            
            Private columnqTranMethod As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqCDSAcc As System.Data.DataColumn
            
            Private columnTradeDate As System.Data.DataColumn
            
            Private columnValueDate As System.Data.DataColumn
            
            Private columnPayDate As System.Data.DataColumn
            
            Private columnMaturityDate As System.Data.DataColumn
            
            Private columnAccDate As System.Data.DataColumn
            
            Private columnRevDate As System.Data.DataColumn
            
            Private columnqAssetAccType As System.Data.DataColumn
            
            Private columnqCPCode As System.Data.DataColumn
            
            Private columnTranPrice As System.Data.DataColumn
            
            Private columnfTranRefPrice As System.Data.DataColumn
            
            Private columnWSPrice As System.Data.DataColumn
            
            Private columnWSYTM As System.Data.DataColumn
            
            Private columnWSProfit As System.Data.DataColumn
            
            Private columnWSSettledValue As System.Data.DataColumn
            
            Private columnSettCurrency As System.Data.DataColumn
            
            Private columnqBankAccNo As System.Data.DataColumn
            
            Private columnPaymentEntity As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnContractNote As System.Data.DataColumn
            
            Private columnExchgRateSF As System.Data.DataColumn
            
            Private columnTranYTM As System.Data.DataColumn
            
            Private columnSellYTM As System.Data.DataColumn
            
            Private columnAmortYTM As System.Data.DataColumn
            
            Private columnUnitFaceValue As System.Data.DataColumn
            
            Private columnCummFV As System.Data.DataColumn
            
            Private columnBaseMasterUnits As System.Data.DataColumn
            
            Private columnExFaceValue As System.Data.DataColumn
            
            Private columnCostSC As System.Data.DataColumn
            
            Private columnCostFC As System.Data.DataColumn
            
            Private columnCummCost As System.Data.DataColumn
            
            Private columnSettMode As System.Data.DataColumn
            
            Private columnSCGrossProceed As System.Data.DataColumn
            
            Private columnSCTranNetProceed As System.Data.DataColumn
            
            Private columnSCNetInvAmt As System.Data.DataColumn
            
            Private columnTranSCControl As System.Data.DataColumn
            
            Private columnAccSCControl As System.Data.DataColumn
            
            Private columnSCNetProceed As System.Data.DataColumn
            
            Private columnAccSCNetProceed As System.Data.DataColumn
            
            Private columnTranProceed As System.Data.DataColumn
            
            Private columnAccProceed As System.Data.DataColumn
            
            Private columnTranBuyCapital As System.Data.DataColumn
            
            Private columnAccCapital As System.Data.DataColumn
            
            Private columnTranIncome As System.Data.DataColumn
            
            Private columnAccTI As System.Data.DataColumn
            
            Private columnTranGains As System.Data.DataColumn
            
            Private columnAccGain As System.Data.DataColumn
            
            Private columnTranAmortAccre As System.Data.DataColumn
            
            Private columnAccAmortAccre As System.Data.DataColumn
            
            Private columnTranPreAcq As System.Data.DataColumn
            
            Private columnAccPreAcq As System.Data.DataColumn
            
            Private columnTranExpenses As System.Data.DataColumn
            
            Private columnAccExpenses As System.Data.DataColumn
            
            Private columnTranFXGnL As System.Data.DataColumn
            
            Private columnAccFXGnL As System.Data.DataColumn
            
            Private columnMarriedDeal As System.Data.DataColumn
            
            Private columnBrokerageFee As System.Data.DataColumn
            
            Private columnClearingFee As System.Data.DataColumn
            
            Private columnStampDuty As System.Data.DataColumn
            
            Private columnOtherFee As System.Data.DataColumn
            
            Private columnVAT As System.Data.DataColumn
            
            Private columnVATF As System.Data.DataColumn
            
            Private columnSalesTax As System.Data.DataColumn
            
            Private columnTransactionLevy As System.Data.DataColumn
            
            Private columnGSTRevCharge As System.Data.DataColumn
            
            Private columnCustodianFeeCC As System.Data.DataColumn
            
            Private columnCustodianFeeFC As System.Data.DataColumn
            
            Private columnCustodianCode As System.Data.DataColumn
            
            Private columnCustDebitGL As System.Data.DataColumn
            
            Private columnCustCreditGL As System.Data.DataColumn
            
            Private columnCustSettleID As System.Data.DataColumn
            
            Private columnCustCurrency As System.Data.DataColumn
            
            Private columnSettFlag As System.Data.DataColumn
            
            Private columnReversalFlag As System.Data.DataColumn
            
            Private columnTrialBalanceRef As System.Data.DataColumn
            
            Private columnqMasterID As System.Data.DataColumn
            
            Private columnqEvtDeclareID As System.Data.DataColumn
            
            Private columnPurchaseDate As System.Data.DataColumn
            
            Private columnCapProcDate As System.Data.DataColumn
            
            Private columnProcessDate As System.Data.DataColumn
            
            Private columnCrossTrade As System.Data.DataColumn
            
            Private columnContraTrade As System.Data.DataColumn
            
            Private columnLCD As System.Data.DataColumn
            
            Private columnNCD As System.Data.DataColumn
            
            Private columnParcelID As System.Data.DataColumn
            
            Private columnSellParcelID As System.Data.DataColumn
            
            Private columnCshRollOverFlag As System.Data.DataColumn
            
            Private columnShortSellStatus As System.Data.DataColumn
            
            Private columnqInvType As System.Data.DataColumn
            
            Private columnBCC As System.Data.DataColumn
            
            Private columnCshTrnAccruedValuation As System.Data.DataColumn
            
            Private columnParcelAveFlag As System.Data.DataColumn
            
            Private columnZeroRatePriceOK As System.Data.DataColumn
            
            Private columnValMethod As System.Data.DataColumn
            
            Private columnRecalcTran As System.Data.DataColumn
            
            Private columnUPFrCharRate As System.Data.DataColumn
            
            Private columnUPFrCharAmt As System.Data.DataColumn
            
            Private columnCpgUpFrAmt As System.Data.DataColumn
            
            Private columnBaseCommRate As System.Data.DataColumn
            
            Private columnBaseCommAmt As System.Data.DataColumn
            
            Private columnCpgCommAmt As System.Data.DataColumn
            
            Private columnServiceFee As System.Data.DataColumn
            
            Private columnReleaseControl As System.Data.DataColumn
            
            Private columnHWM As System.Data.DataColumn
            
            Private columnqAgentCode As System.Data.DataColumn
            
            Private columnDealerKeyInDate As System.Data.DataColumn
            
            Private columnDealerKeyInBy As System.Data.DataColumn
            
            Private columnKeyInDate As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
        End Class
        
    End Class
    
End Namespace
