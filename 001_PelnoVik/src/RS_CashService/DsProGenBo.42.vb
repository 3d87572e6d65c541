' Defines part of a typed ADO.NET DataSet: the XML schema hook for one listing table and a
' complete second listing table with eleven typed columns, typed row access and typed row events.
' A new table runs New, which calls InitClass between BeginInit and EndInit to create the columns.
' A deserialized or cloned table instead calls InitVars to find its existing columns by name and
' store them in the column fields. Each GetTypedTableSchema builds an open complex type for XML
' serialization and adds the DataSet schema to the caller's schema set, unless a byte-identical
' copy appears to be there already.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CashService
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_AccountViewListingDataTable
            Inherits System.Data.TypedTableBase(Of sp_AccountViewListingRow)
            
            ''' <summary>
            ''' Builds the complex type that stands for this table in XML serialization. It is an
            ''' open sequence of an inline schema and a diffgram payload, plus two fixed attributes.
            ''' The same type object is returned whether or not the DataSet schema had to be added
            ''' to xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is created only to read its Namespace and its serializable
                ' schema; the instance is used for nothing else here.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First wildcard: zero to unbounded elements from the XML Schema namespace,
                ' processed laxly, so an inline schema may be present or absent without failing
                ' validation.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: at least one element from the diffgram namespace. MaxOccurs is
                ' left at its default of 1, so exactly one diffgram block is expected.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and table type name attributes let a reader map the
                ' serialized element back to this DataSet namespace and this table class.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_AccountViewListingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Duplicate checking only happens when xs already holds schemas for the same
                ' target namespace. Otherwise control goes straight to xs.Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and reused as the
                        ' reference for every candidate in the set.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate is written, so bytes left from
                            ' a longer earlier candidate cannot affect the length test or the byte
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter: a 1200-byte reference and a
                            ' 1180-byte candidate are skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per test, advancing both
                                ' positions. The loop stops at the end of s1 or right after the
                                ' first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 at its end is treated as a match: the method returns without
                                ' adding dsSchema, so the namespace is not registered twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate passed the comparison;
                ' dsSchema is then added to the caller's set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_ClientViewListingDataTable
            Inherits System.Data.TypedTableBase(Of sp_ClientViewListingRow)
            
            ''' <summary>
            ''' Column fields are filled by InitClass for a new table or by InitVars after
            ''' deserialization or Clone. The typed column properties below only return these cached
            ''' references.
            ''' </summary>
            Private columnFundCode As System.Data.DataColumn
            
            Private columnProductType As System.Data.DataColumn
            
            Private columnStockCode As System.Data.DataColumn
            
            Private columnAgentCode As System.Data.DataColumn
            
            Private columnFundName As System.Data.DataColumn
            
            Private columnStockName As System.Data.DataColumn
            
            Private columnAgentName As System.Data.DataColumn
            
            ''' <summary>
            ''' TotalUnit, TotalCost and TotalValue hold Decimal values; PriceCurr below is the only
            ''' Double column.
            ''' </summary>
            Private columnTotalUnit As System.Data.DataColumn
            
            Private columnTotalCost As System.Data.DataColumn
            
            Private columnTotalValue As System.Data.DataColumn
            
            Private columnPriceCurr As System.Data.DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass, so columns are added while the table is in
            ''' initialization and the table leaves that state once EndInit runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_ClientViewListing"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but not its columns or rows.
            ''' InitClass is not called, so the column fields stay Nothing until InitVars runs.
            ''' table.DataSet must be set, because its properties are read below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value; matching values are left for the table to take
                ' from its own DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString form, which is the culture name, so two
                ' different CultureInfo objects for the same culture count as equal.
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
            ''' The base constructor restores the columns from the serialized data. InitVars then
            ''' points the column fields at them; without it every typed column property would
            ''' return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column. It is Nothing if InitVars found no column named FundCode.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ProductTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AgentCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AgentNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAgentName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TotalUnitColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTotalUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TotalCostColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTotalCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TotalValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTotalValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Same as Rows.Count. Browsable(false) keeps it out of designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the base row to the typed row. The cast holds because NewRowFromBuilder
            ''' creates every row of this table; an index outside 0 to Count-1 throws from the Rows
            ''' collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_ClientViewListingRow
                Get
                    Return CType(Me.Rows(index),sp_ClientViewListingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow overrides below, each after the
            ''' matching base DataTable event has fired.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_ClientViewListingRowChanging As sp_ClientViewListingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_ClientViewListingRowChanged As sp_ClientViewListingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_ClientViewListingRowDeleting As sp_ClientViewListingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_ClientViewListingRowDeleted As sp_ClientViewListingRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from Newsp_ClientViewListingRow on this table;
            ''' DataRowCollection.Add throws for a row that already belongs to a table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addsp_ClientViewListingRow(ByVal row As sp_ClientViewListingRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call. Values are assigned by position, so
            ''' parameter order must match the order in which InitClass adds the columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addsp_ClientViewListingRow(ByVal FundCode As String, ByVal ProductType As String, ByVal StockCode As String, ByVal AgentCode As String, ByVal FundName As String, ByVal StockName As String, ByVal AgentName As String, ByVal TotalUnit As Decimal, ByVal TotalCost As Decimal, ByVal TotalValue As Decimal, ByVal PriceCurr As Double) As sp_ClientViewListingRow
                Dim rowsp_ClientViewListingRow As sp_ClientViewListingRow = CType(Me.NewRow,sp_ClientViewListingRow)
                ' Position maps to column: FundCode goes to column 0 and PriceCurr to column 10. A
                ' FundCode of 16 characters would break the MaxLength of 15 and make the ItemArray
                ' assignment throw before the row is added.
                Dim columnValuesArray() As Object = New Object() {FundCode, ProductType, StockCode, AgentCode, FundName, StockName, AgentName, TotalUnit, TotalCost, TotalValue, PriceCurr}
                rowsp_ClientViewListingRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_ClientViewListingRow)
                Return rowsp_ClientViewListingRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance from CreateInstance. InitVars
            ''' then rebinds that instance's column fields to its own columns instead of leaving
            ''' them unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As sp_ClientViewListingDataTable = CType(MyBase.Clone,sp_ClientViewListingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base Clone and copy logic so that copies keep this typed class instead
            ''' of becoming a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New sp_ClientViewListingDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by the name InitClass gave it. A name with no matching column
            ''' leaves that field Nothing, so renaming a column in InitClass requires the same
            ''' change here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnFundCode = MyBase.Columns("FundCode")
                Me.columnProductType = MyBase.Columns("ProductType")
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
            ''' Defines the table's schema: seven String columns, three Decimal and one Double, all
            ''' element-mapped and with no default value or expression. Their order sets the
            ''' positions used by the value-list overload of Addsp_ClientViewListingRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                Me.columnFundCode = New System.Data.DataColumn("FundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCode)
                Me.columnProductType = New System.Data.DataColumn("ProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProductType)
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
                ' MaxLength applies only to the String columns and makes longer values throw when
                ' assigned. ProductType accepts at most 3 characters, so "ABCD" would be rejected.
                Me.columnFundCode.MaxLength = 15
                Me.columnProductType.MaxLength = 3
                Me.columnStockCode.MaxLength = 50
                Me.columnAgentCode.MaxLength = 15
                Me.columnFundName.MaxLength = 350
                Me.columnStockName.MaxLength = 200
                Me.columnAgentName.MaxLength = 150
            End Sub
            
            ''' <summary>
            ''' The new row is detached: it has the table's columns but is not in Rows until it is
            ''' passed to Addsp_ClientViewListingRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_ClientViewListingRow() As sp_ClientViewListingRow
                Return CType(Me.NewRow,sp_ClientViewListingRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this factory, which is why every row of this table can be cast to
            ''' sp_ClientViewListingRow in Item and elsewhere.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New sp_ClientViewListingRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it creates, so typed row arrays and the row
            ''' factory agree.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_ClientViewListingRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, then the typed event. The check on the hidden event
            ''' field skips building a typed event argument when no handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_ClientViewListingRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_ClientViewListingRowChanged(Me, New sp_ClientViewListingRowChangeEvent(CType(e.Row,sp_ClientViewListingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is committed, so handlers of the typed Changing event see the
            ''' row before the new values are accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_ClientViewListingRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_ClientViewListingRowChanging(Me, New sp_ClientViewListingRowChangeEvent(CType(e.Row,sp_ClientViewListingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Wraps the base Deleted notification in the typed argument with the same row and
            ''' action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_ClientViewListingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_ClientViewListingRowDeleted(Me, New sp_ClientViewListingRowChangeEvent(CType(e.Row,sp_ClientViewListingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before deletion, while the row's current values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_ClientViewListingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_ClientViewListingRowDeleting(Me, New sp_ClientViewListingRowChangeEvent(CType(e.Row,sp_ClientViewListingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection immediately instead of only marking
            ''' it Deleted, so no pending deletion is left for a later update to pick up.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_ClientViewListingRow(ByVal row As sp_ClientViewListingRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Uses the same schema-building and duplicate-checking steps as the other table's
            ''' GetTypedTableSchema; only the fixed tableTypeName value differs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This name must match the class name so that a reader of the serialized element
                ' can tell which typed table it belongs to.
                attribute2.FixedValue = "sp_ClientViewListingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clears the buffer before each candidate schema is written into it,
                            ' as in the other table's version.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match: the function returns
                                ' early and xs stays unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Adds the DataSet schema when no earlier entry under its target namespace passed
                ' the comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
