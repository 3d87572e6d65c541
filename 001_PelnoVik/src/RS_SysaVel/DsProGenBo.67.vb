' Defines, inside the DsProGenBo DataSet, two strongly typed tables whose rows are reached through
' typed columns, lookups and events. BoAAAPHMExcelColDataTable holds four required string columns
' keyed by qCPCode. Its rows are created by NewRow through NewRowFromBuilder, filled by position,
' checked against column limits and the key when added, and looked up again with Find on that key.
' Row changes in the base DataTable are raised again as typed events, but only when a handler is
' attached. GetTypedTableSchema describes the table for XML serialization and adds the DataSet's
' schema to the caller's schema set at most once.
' pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable keeps one field per column, assigned
' while the table is built or bound by name after deserialization, and exposes each field through
' a read-only property.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class BoAAAPHMExcelColDataTable
        Inherits TypedTableBase(Of BoAAAPHMExcelColRow)
        
        ''' <summary>
        ''' These four events mirror the base DataTable row events but carry a BoAAAPHMExcelColRow
        ''' instead of a plain DataRow. The matching On... override raises each one after the base
        ''' handling has run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMExcelColRowChanging As BoAAAPHMExcelColRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMExcelColRowChanged As BoAAAPHMExcelColRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMExcelColRowDeleting As BoAAAPHMExcelColRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMExcelColRowDeleted As BoAAAPHMExcelColRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAPHMExcelColRow(ByVal row As BoAAAPHMExcelColRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAPHMExcelColRow(ByVal qCPCode As String, ByVal ExtFundCodeCol As String, ByVal ExtStockCodeCol As String, ByVal ExtUFVCol As String) As BoAAAPHMExcelColRow
            ' NewRow goes through NewRowFromBuilder, so the cast always succeeds.
            Dim rowBoAAAPHMExcelColRow As BoAAAPHMExcelColRow = CType(Me.NewRow,BoAAAPHMExcelColRow)
            ' The values are placed by position, so the array order must match the column order
            ' set in InitClass: qCPCode, ExtFundCodeCol, ExtStockCodeCol, ExtUFVCol. Swapping two
            ' arguments stores them silently in the wrong columns. Values longer than a column's
            ' MaxLength are rejected when this array is assigned. A repeated qCPCode is rejected
            ' by Rows.Add.
            Dim columnValuesArray() As Object = New Object() {qCPCode, ExtFundCodeCol, ExtStockCodeCol, ExtUFVCol}
            rowBoAAAPHMExcelColRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoAAAPHMExcelColRow)
            Return rowBoAAAPHMExcelColRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqCPCode(ByVal qCPCode As String) As BoAAAPHMExcelColRow
            ' Rows.Find needs a primary key. InitClass creates one by adding Constraint1 with
            ' isPrimaryKey set to true. Returns Nothing when no row has this qCPCode.
            Return CType(Me.Rows.Find(New Object() {qCPCode}),BoAAAPHMExcelColRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema into a new instance obtained from CreateInstance.
            ' InitVars then binds the column fields to the clone's own columns by name, so the
            ' typed accessors do not refer to the columns of this table.
            Dim cln As BoAAAPHMExcelColDataTable = CType(MyBase.Clone,BoAAAPHMExcelColDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Called by the base class whenever it needs an empty table of the same type, as in
            ' Clone. Returning the typed class keeps the CType in Clone valid.
            Return New BoAAAPHMExcelColDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnExtFundCodeCol = MyBase.Columns("ExtFundCodeCol")
            Me.columnExtStockCodeCol = MyBase.Columns("ExtStockCodeCol")
            Me.columnExtUFVCol = MyBase.Columns("ExtUFVCol")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnExtFundCodeCol = New DataColumn("ExtFundCodeCol", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtFundCodeCol)
            Me.columnExtStockCodeCol = New DataColumn("ExtStockCodeCol", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtStockCodeCol)
            Me.columnExtUFVCol = New DataColumn("ExtUFVCol", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtUFVCol)
            ' The final true makes this constraint the table's PrimaryKey, which is what
            ' FindByqCPCode relies on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqCPCode}, true))
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.Unique = true
            Me.columnqCPCode.MaxLength = 20
            Me.columnExtFundCodeCol.AllowDBNull = false
            Me.columnExtFundCodeCol.MaxLength = 15
            Me.columnExtStockCodeCol.AllowDBNull = false
            Me.columnExtStockCodeCol.MaxLength = 15
            Me.columnExtUFVCol.AllowDBNull = false
            Me.columnExtUFVCol.MaxLength = 15
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAPHMExcelColRow() As BoAAAPHMExcelColRow
            ' Returns a detached row. It joins the table only when passed to
            ' AddBoAAAPHMExcelColRow. None of the columns has a default value and all of them
            ' disallow DBNull, so all four must be set before adding the row.
            Return CType(Me.NewRow,BoAAAPHMExcelColRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable.NewRow and row loading call this method, which makes every row of this
            ' table a BoAAAPHMExcelColRow.
            Return New BoAAAPHMExcelColRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type to use when it creates typed row arrays.
            Return GetType(BoAAAPHMExcelColRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden event field is Nothing while no handler is subscribed, so this check
            ' skips allocating the typed event arguments in that case.
            If (Not (Me.BoAAAPHMExcelColRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMExcelColRowChanged(Me, New BoAAAPHMExcelColRowChangeEvent(CType(e.Row,BoAAAPHMExcelColRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so untyped RowChanging handlers run before the typed
            ' BoAAAPHMExcelColRowChanging handlers.
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAPHMExcelColRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMExcelColRowChanging(Me, New BoAAAPHMExcelColRowChangeEvent(CType(e.Row,BoAAAPHMExcelColRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after the row is marked deleted. Handlers should read values through the
            ' Original row version, because the current version is no longer accessible.
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAPHMExcelColRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMExcelColRowDeleted(Me, New BoAAAPHMExcelColRowChangeEvent(CType(e.Row,BoAAAPHMExcelColRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAPHMExcelColRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMExcelColRowDeleting(Me, New BoAAAPHMExcelColRowChangeEvent(CType(e.Row,BoAAAPHMExcelColRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAPHMExcelColRow(ByVal row As BoAAAPHMExcelColRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' deleted. An update pass that follows therefore sees no deletion for it.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type for this table. It contains a sequence of two wildcards:
            ' the first allows zero or more XML Schema elements, and the second requires one
            ' diffgram element. Two fixed attributes give the DataSet namespace and the table type
            ' name. The rest of the method makes sure the DataSet schema is in xs.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and serializable
            ' schema.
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
            attribute2.FixedValue = "BoAAAPHMExcelColDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same target namespace may already hold this schema or a different one. Each
            ' candidate is written to bytes and compared with dsSchema, so only an identical copy
            ' counts as already present.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated before each write
                        ' to stop older bytes from lingering.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so the byte-by-byte
                        ' comparison is skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until a byte differs or s1 runs out. For
                            ' example, with two 500-byte streams that first differ at index 120,
                            ' the loop stops with s1.Position at 121, so the test below fails and
                            ' the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already in xs and is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well, so both streams are closed whichever way
                    ' the method exits.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no identical schema was found.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
        
        ''' <summary>
        ''' Each of the fourteen fields below holds one column of this table. They are set during
        ''' construction and rebound by InitVars after deserialization. The matching read-only
        ''' properties return them.
        ''' </summary>
        Private columnqMasterFlag As DataColumn
        
        Private columnHistoryDate As DataColumn
        
        Private columnqMasterID As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnPurchaseDate As DataColumn
        
        Private columnMarketValueDate As DataColumn
        
        Private columnMaturityDate As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnParcelID As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        Private columnCostSC As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnDevCostFC As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass runs. BeginInit and EndInit wrap the column and
            ' constraint setup so the table completes it as a single initialization.
            Me.TableName = "pvLorvoVexPositionMstHstGetFWDHoldingForMaturity"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet. Otherwise they keep following the DataSet's values. For example, a table
            ' with Locale fr-FR in a DataSet with en-US gets fr-FR copied, while a table that
            ' matches en-US copies nothing.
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
            ' The base constructor restores the columns from the serialized data. InitVars must
            ' follow so that the column fields point to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As DataColumn
            Get
                ' Like the other column properties below, this returns the field as last bound.
                ' After deserialization that is the column found by name in InitVars.
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                Return Me.columnHistoryDate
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
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As DataColumn
            Get
                Return Me.columnMarketValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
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
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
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
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DevCostFCColumn() As DataColumn
            Get
                Return Me.columnDevCostFC
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
