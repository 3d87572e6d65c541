' Defines, inside the typed DataSet dsCALSAVOCompliance, a strongly typed table keyed by a unique,
' non-null stock code, with max and min prices, an active flag and key-in date and user columns,
' plus the start of a second typed table that exposes its column accessors. Normal construction
' runs InitClass between BeginInit and EndInit to build the columns and the key constraint. The
' deserialization and clone paths call InitVars instead, which rebinds the cached DataColumn
' fields by name to columns that already exist. Base DataTable row events are raised again as
' typed events carrying the typed row. GetTypedTableSchema supplies the XML schema and adds the
' dataset schema to the caller's set only when no matching copy is found there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOCompliance
    Inherits DataSet
    
    ''' <summary>
    ''' Typed table of price limits per stock code. XmlSchemaProvider names GetTypedTableSchema, the
    ''' shared method that XML serialization calls to get this type's schema instead of reflecting
    ''' over its members.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class _Limit_PriceLimitCalsavoDataTable
        Inherits TypedTableBase(Of _Limit_PriceLimitCalsavoRow)
        
        ''' <summary>
        ''' Cached column references that the typed accessors and rows read. They are set either by
        ''' InitClass, which creates the columns, or by InitVars, which finds existing columns by
        ''' name. Until one of them has run, each field is Nothing.
        ''' </summary>
        Private columnqStockCode As DataColumn
        
        Private columnMAX_Price As DataColumn
        
        Private columnMIN_Price As DataColumn
        
        Private columnActiveFlag As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket the column and constraint setup in InitClass, so the
            ' table treats that setup as initialization rather than as a series of live schema
            ' edits.
            MyBase.New
            Me.TableName = "_Limit_PriceLimitCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString culture names rather than by reference, so
            ' two distinct CultureInfo objects for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' No columns are created here, so the cached column fields remain Nothing until
            ' InitVars runs.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns from the serialized data, so InitVars only
            ' needs to find them by name. Calling InitClass here would try to add duplicate
            ' columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                ' Each column accessor returns a cached field rather than looking the column up by
                ' name on every call.
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MAX_PriceColumn() As DataColumn
            Get
                Return Me.columnMAX_Price
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MIN_PriceColumn() As DataColumn
            Get
                Return Me.columnMIN_Price
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActiveFlagColumn() As DataColumn
            Get
                Return Me.columnActiveFlag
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
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_PriceLimitCalsavoRow
            Get
                Return CType(Me.Rows(index),_Limit_PriceLimitCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events. They are raised only from the OnRow
        ''' overrides below, each one after the base handler has run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_PriceLimitCalsavoRowChanging As _Limit_PriceLimitCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_PriceLimitCalsavoRowChanged As _Limit_PriceLimitCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_PriceLimitCalsavoRowDeleting As _Limit_PriceLimitCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_PriceLimitCalsavoRowDeleted As _Limit_PriceLimitCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_Limit_PriceLimitCalsavoRow(ByVal row As _Limit_PriceLimitCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_Limit_PriceLimitCalsavoRow(ByVal qStockCode As String, ByVal MAX_Price As Double, ByVal MIN_Price As Double, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_PriceLimitCalsavoRow
            Dim row_Limit_PriceLimitCalsavoRow As _Limit_PriceLimitCalsavoRow = CType(Me.NewRow,_Limit_PriceLimitCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qStockCode, MAX_Price, MIN_Price, ActiveFlag, KeyInDate, KeyInBy}
            ' The values are set while the row is still detached. The unique and non-null checks
            ' then run once, when Rows.Add attaches the row.
            row_Limit_PriceLimitCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_Limit_PriceLimitCalsavoRow)
            Return row_Limit_PriceLimitCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCode(ByVal qStockCode As String) As _Limit_PriceLimitCalsavoRow
            ' Rows.Find searches by primary key, which exists only because InitClass creates
            ' Constraint1 with its primary-key flag set. The result is Nothing when no row has
            ' that code. Matching follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qStockCode}),_Limit_PriceLimitCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance obtained from CreateInstance.
            ' It does not set the typed column fields, so InitVars must run before the clone's
            ' accessors can be used.
            Dim cln As _Limit_PriceLimitCalsavoDataTable = CType(MyBase.Clone,_Limit_PriceLimitCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Called by the base Clone and Copy so that they produce this typed table rather than
            ' a plain DataTable.
            Return New _Limit_PriceLimitCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnMAX_Price = MyBase.Columns("MAX_Price")
            Me.columnMIN_Price = MyBase.Columns("MIN_Price")
            Me.columnActiveFlag = MyBase.Columns("ActiveFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here fixes ItemArray positions, and therefore
            ' the parameter order of Add_Limit_PriceLimitCalsavoRow.
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnMAX_Price = New DataColumn("MAX_Price", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX_Price)
            Me.columnMIN_Price = New DataColumn("MIN_Price", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIN_Price)
            Me.columnActiveFlag = New DataColumn("ActiveFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveFlag)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The last argument makes qStockCode the primary key, which FindByqStockCode depends
            ' on. Together with AllowDBNull false, adding a second row with code ABC, or a row
            ' with no code, throws.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode}, true))
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.Unique = true
            ' A string longer than 50 characters is rejected when it is assigned to the column.
            ' KeyInBy below has the same limit.
            Me.columnqStockCode.MaxLength = 50
            ' Every column rejects DBNull, so a row can only be added once all six values are set.
            Me.columnMAX_Price.AllowDBNull = false
            Me.columnMIN_Price.AllowDBNull = false
            Me.columnActiveFlag.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_Limit_PriceLimitCalsavoRow() As _Limit_PriceLimitCalsavoRow
            ' The row is detached until it is passed to Add_Limit_PriceLimitCalsavoRow.
            Return CType(Me.NewRow,_Limit_PriceLimitCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this factory, which is why every row in the table is a
            ' _Limit_PriceLimitCalsavoRow and the casts elsewhere succeed.
            Return New _Limit_PriceLimitCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base table, which uses it when creating row
            ' arrays.
            Return GetType(_Limit_PriceLimitCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers see the change before
            ' typed subscribers. Checking the event's backing delegate avoids allocating event
            ' arguments when no typed handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me._Limit_PriceLimitCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent _Limit_PriceLimitCalsavoRowChanged(Me, New _Limit_PriceLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_PriceLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is committed, so an exception thrown by a handler stops the
            ' change from being applied.
            MyBase.OnRowChanging(e)
            If (Not (Me._Limit_PriceLimitCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent _Limit_PriceLimitCalsavoRowChanging(Me, New _Limit_PriceLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_PriceLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after the row has been marked deleted, so the typed row passed to handlers is
            ' already in the Deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me._Limit_PriceLimitCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent _Limit_PriceLimitCalsavoRowDeleted(Me, New _Limit_PriceLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_PriceLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before deletion, while the row's current values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me._Limit_PriceLimitCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent _Limit_PriceLimitCalsavoRowDeleting(Me, New _Limit_PriceLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_PriceLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_Limit_PriceLimitCalsavoRow(ByVal row As _Limit_PriceLimitCalsavoRow)
            ' Rows.Remove takes the row out of the collection at once. Unlike calling Delete on
            ' the row, it leaves no Deleted row behind to report to a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type containing a sequence of two wildcards plus two fixed
            ' attributes. The attributes carry the dataset namespace and this table's type name,
            ' so a reader can rebuild the typed table.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' The dataset instance is created only to read its namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more elements from the XML Schema namespace,
            ' meaning an inline schema, and validates them laxly.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires exactly one diffgram element. MaxOccurs is left at its
            ' default, so it stays 1.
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
            attribute2.FixedValue = "_Limit_PriceLimitCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' If the schema set already holds schemas under the same target namespace, each one is
            ' compared with this dataset's schema, so that an equal schema is not added twice.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1, and each candidate schema is
                    ' written into s2 in turn.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears s2 so that it can be reused for each candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates of equal serialized length are compared byte by byte.
                        ' For example, a 1200-byte schema is never compared against a 1180-byte
                        ' one.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass of the loop condition reads one byte from each stream,
                            ' advancing both streams together, until s1 is exhausted or a pair of
                            ' bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 ends the search, and the type is returned
                            ' without adding anything to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from the set or no candidate matched, so the
            ' dataset schema is added before returning.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _Limit_TenorLimitCalsavoDataTable
        Inherits TypedTableBase(Of _Limit_TenorLimitCalsavoRow)
        
        ''' <summary>
        ''' Follows the same construction order as the price-limit table: the table name is set
        ''' first, then InitClass runs between BeginInit and EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_Limit_TenorLimitCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns, and InitVars then binds the cached fields
            ' to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                ' Like the price-limit accessors, each accessor returns a cached DataColumn field
                ' rather than looking the column up by name on every call.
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
        Public ReadOnly Property TenorColumn() As DataColumn
            Get
                Return Me.columnTenor
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActiveFlagColumn() As DataColumn
            Get
                Return Me.columnActiveFlag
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
        
    End Class
    
End Class
End Namespace
