' Strongly typed DataTable classes nested in the dsCALSAVOCompliance DataSet: one holds tenor
' limits keyed by fund code and product type, and the other holds transaction limits per user and
' asset class. InitClass builds columns and constraints when a table is first constructed.
' InitVars re-finds the cached column fields by name after Clone or deserialization, when the
' columns already exist. NewRow goes through NewRowFromBuilder, so every row the tables create is
' the typed row class, and the base DataTable row events are raised again as typed events only
' when a handler is attached. GetTypedTableSchema supplies the XML schema for serialization and
' adds the DataSet schema to the caller's set only when no identical copy is already registered.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOCompliance
    Inherits DataSet
    
    Partial Public Class _Limit_TenorLimitCalsavoDataTable
        Inherits TypedTableBase(Of _Limit_TenorLimitCalsavoRow)
        
        ''' <summary>
        ''' Hidden from designer property grids. Rows.Count includes rows marked Deleted until their
        ''' changes are accepted, so it can exceed the number of live rows.
        ''' </summary>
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_TenorLimitCalsavoRow
            Get
                ' An index outside 0 to Count minus 1 throws from the row collection. The cast
                ' cannot fail for rows this table created, because NewRowFromBuilder makes every
                ' row the typed class.
                Return CType(Me.Rows(index),_Limit_TenorLimitCalsavoRow)
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_Limit_TenorLimitCalsavoRow(ByVal row As _Limit_TenorLimitCalsavoRow)
            ' Adding a row that already belongs to a table throws. A row whose qFundCode and
            ' qProductType pair matches an existing row breaks the primary key set in InitClass
            ' and throws ConstraintException. Every column disallows nulls, so a row left with an
            ' unassigned column is also rejected.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_Limit_TenorLimitCalsavoRow(ByVal qFundCode As String, ByVal qProductType As String, ByVal Tenor As Integer, ByVal ActiveFlag As Boolean, ByVal KeyInDate As DateTime, ByVal KeyInBy As String) As _Limit_TenorLimitCalsavoRow
            Dim row_Limit_TenorLimitCalsavoRow As _Limit_TenorLimitCalsavoRow = CType(Me.NewRow,_Limit_TenorLimitCalsavoRow)
            ' The array order must match the column order created in InitClass (qFundCode,
            ' qProductType, Tenor, ActiveFlag, KeyInDate, KeyInBy), because ItemArray assigns
            ' values by position. Reordering columns in InitClass without changing this array
            ' would put values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {qFundCode, qProductType, Tenor, ActiveFlag, KeyInDate, KeyInBy}
            ' Values must fit the column types and lengths from InitClass. For example, a
            ' qProductType of four characters exceeds its MaxLength of 3 and is rejected.
            row_Limit_TenorLimitCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_Limit_TenorLimitCalsavoRow)
            Return row_Limit_TenorLimitCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCodeqProductType(ByVal qFundCode As String, ByVal qProductType As String) As _Limit_TenorLimitCalsavoRow
            ' Find searches by the primary key, which exists only because the UniqueConstraint in
            ' InitClass is created with isPrimaryKey set to true. Key values go in key-column
            ' order, fund code first. When no row matches, Find returns Nothing and the cast
            ' passes Nothing through.
            Return CType(Me.Rows.Find(New Object() {qFundCode, qProductType}),_Limit_TenorLimitCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a fresh instance from CreateInstance, but that
            ' instance's cached column fields are still empty. InitVars fills them by looking the
            ' copied columns up by name.
            Dim cln As _Limit_TenorLimitCalsavoDataTable = CType(MyBase.Clone,_Limit_TenorLimitCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Clone and Copy call this, so their results are the typed table rather than a plain
            ' DataTable.
            Return New _Limit_TenorLimitCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A name lookup returns Nothing when no column has that name. Renaming a column in
            ' InitClass therefore needs the same rename here, or the field and its accessor
            ' silently become Nothing.
            Me.columnqFundCode = Me.Columns("qFundCode")
            Me.columnqProductType = Me.Columns("qProductType")
            Me.columnTenor = Me.Columns("Tenor")
            Me.columnActiveFlag = Me.Columns("ActiveFlag")
            Me.columnKeyInDate = Me.Columns("KeyInDate")
            Me.columnKeyInBy = Me.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls sets each column's ordinal, and
            ' Add_Limit_TenorLimitCalsavoRow relies on those ordinals.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnqFundCode)
            Me.columnqProductType = New DataColumn("qProductType", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnqProductType)
            Me.columnTenor = New DataColumn("Tenor", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTenor)
            Me.columnActiveFlag = New DataColumn("ActiveFlag", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnActiveFlag)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKeyInBy)
            ' The true flag makes this constraint the table's PrimaryKey, which
            ' FindByqFundCodeqProductType and duplicate detection both depend on. Adding a second
            ' row with the same fund code and product type as an existing row throws.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnqProductType}, true))
            ' All six columns disallow DBNull. No column has a DefaultValue, so a caller must
            ' assign every column before the row is added.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnTenor.AllowDBNull = false
            Me.columnActiveFlag.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' No column defines a default value, so every field of the returned row starts as DBNull
        ''' and must be set before the row is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_Limit_TenorLimitCalsavoRow() As _Limit_TenorLimitCalsavoRow
            ' The row is detached; it joins the table only after being passed to
            ' Add_Limit_TenorLimitCalsavoRow.
            Return CType(Me.NewRow,_Limit_TenorLimitCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this internally. Returning the typed row here is what lets every
            ' CType(Me.NewRow, ...) cast in this class succeed.
            Return New _Limit_TenorLimitCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds, so row arrays the base class builds
            ' can be cast to the typed row.
            Return GetType(_Limit_TenorLimitCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call goes first, so ordinary RowChanged subscribers are notified before the
            ' typed event. The typed event args are allocated only when a typed handler exists.
            MyBase.OnRowChanged(e)
            If (Not (Me._Limit_TenorLimitCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent _Limit_TenorLimitCalsavoRowChanged(Me, New _Limit_TenorLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TenorLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same pattern before a change is applied: the base RowChanging event fires first,
            ' then the typed event if anyone has subscribed.
            MyBase.OnRowChanging(e)
            If (Not (Me._Limit_TenorLimitCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent _Limit_TenorLimitCalsavoRowChanging(Me, New _Limit_TenorLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TenorLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after the deletion has been applied, unlike OnRowDeleting, which fires while
            ' the row still holds its values.
            MyBase.OnRowDeleted(e)
            If (Not (Me._Limit_TenorLimitCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent _Limit_TenorLimitCalsavoRowDeleted(Me, New _Limit_TenorLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TenorLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires before the row is marked deleted, so handlers can still read its current
            ' values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me._Limit_TenorLimitCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent _Limit_TenorLimitCalsavoRowDeleting(Me, New _Limit_TenorLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TenorLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_Limit_TenorLimitCalsavoRow(ByVal row As _Limit_TenorLimitCalsavoRow)
            ' Rows.Remove deletes the row and accepts that change in one step, which detaches it.
            ' No Deleted row state remains for a later save to act on, unlike calling Delete on
            ' the row.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Serves as the XML schema provider: it returns a complex type describing the table
            ' and makes sure the DataSet's schema is in the caller's schema set.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance supplies the namespace and the full schema that the table
            ' type refers to.
            Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, so an
            ' inline schema may come before the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires exactly one element from the DataSet diffgram
            ' namespace, which carries the row data. Lax processing validates only the elements it
            ' can find declarations for.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes record the DataSet namespace and the table class name, so a reader
            ' can tie the XML back to this typed table.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_Limit_TenorLimitCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas under the same target namespace, each one is
            ' compared byte for byte with this DataSet's schema. If any match, the type is
            ' returned without adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' One stream is reused for every candidate schema, so it is truncated
                        ' before each write.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules out equality cheaply, before any byte
                        ' comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together while their bytes agree. For two
                            ' 120-byte schemas that differ at the 50th byte, the loop stops with
                            ' s1.Position at 50 rather than 120, so that candidate is skipped.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already registered.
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
            ' Reached when no identical schema was found, either because the namespace was absent
            ' or because all candidates differed.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _Limit_TransactionLimitCalsavoDataTable
        Inherits TypedTableBase(Of _Limit_TransactionLimitCalsavoRow)
        
        ''' <summary>
        ''' Column references are cached here so the typed accessors avoid looking columns up by
        ''' name. They stay Nothing until the columns are created or re-found.
        ''' </summary>
        Private columnqUserID As DataColumn
        
        Private columnComplianceAssetClass As DataColumn
        
        Private columnType As DataColumn
        
        Private columnThreshold As DataColumn
        
        Private columnTransactionLimit As DataColumn
        
        Private columnAdditionalLimit As DataColumn
        
        Private columnCheckLevel As DataColumn
        
        Private columnActiveFlag As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket the schema setup, and the table name is set before any
            ' column is created.
            MyBase.New
            Me.TableName = "_Limit_TransactionLimitCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies table-level settings from an existing table but creates no columns.
            ' CaseSensitive, Locale and Namespace are set only where the source table differs from
            ' its DataSet, so otherwise the values stay inherited. The source table must belong to
            ' a DataSet, because table.DataSet is dereferenced without a check.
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
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores columns and rows from the serialized data, and
            ' InitVars then points the cached column fields at the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns its cached field, which is Nothing until construction or
        ''' InitVars has filled it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUserIDColumn() As DataColumn
            Get
                Return Me.columnqUserID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplianceAssetClassColumn() As DataColumn
            Get
                Return Me.columnComplianceAssetClass
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ThresholdColumn() As DataColumn
            Get
                Return Me.columnThreshold
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransactionLimitColumn() As DataColumn
            Get
                Return Me.columnTransactionLimit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AdditionalLimitColumn() As DataColumn
            Get
                Return Me.columnAdditionalLimit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckLevelColumn() As DataColumn
            Get
                Return Me.columnCheckLevel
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
        
        ''' <summary>
        ''' An index outside the row range throws from the row collection, just as in the tenor
        ''' table's indexer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_TransactionLimitCalsavoRow
            Get
                Return CType(Me.Rows(index),_Limit_TransactionLimitCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers attached here must match the declared delegate type and receive row-changing
        ''' notifications for this table.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_TransactionLimitCalsavoRowChanging As _Limit_TransactionLimitCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
