' Defines the behaviour of two typed tables inside the DsProGenBo dataset. The first table raises
' typed events for row deletion and supplies an XML schema type when it is serialized. The second,
' _RadarAuditTrn, builds eleven typed columns with non-null and length rules and a six-column
' primary key, and caches each column in a field. A new table fills those fields through
' BeginInit, InitClass and EndInit. A deserialized or cloned table fills them through InitVars,
' which looks the columns up by name. Row notifications come from the DataTable base class, and
' each override runs the base handler first and then raises its typed event only when a handler is
' attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_BBG_ZALRORENTranCisDataTable
        Inherits TypedTableBase(Of sp_BBG_ZALRORENTranCisRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowDeleted listeners on the DataTable are
            ' notified before typed subscribers. The check reads the hidden delegate field VB
            ' keeps for the event, so no event object is allocated when nobody listens.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_BBG_ZALRORENTranCisRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranCisRowDeleted(Me, New sp_BBG_ZALRORENTranCisRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCisRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' RowDeleting fires before the row's state changes. An exception thrown by a
            ' subscriber propagates out of the Delete call.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_BBG_ZALRORENTranCisRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranCisRowDeleting(Me, New sp_BBG_ZALRORENTranCisRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCisRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removesp_BBG_ZALRORENTranCisRow(ByVal row As sp_BBG_ZALRORENTranCisRow)
            ' Rows.Remove takes the row out of the collection instead of leaving it in the Deleted
            ' state, so it no longer takes part in later change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned type is a sequence of any number of elements from the XML Schema
            ' namespace followed by one diffgram element, plus two fixed attributes naming the
            ' dataset namespace and this table's type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsProGenBo = New DsProGenBo
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' A MinOccurs of 0 with a MaxOccurs of Decimal.MaxValue expresses "zero or unbounded"
            ' for the schema elements.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of 1, so exactly one diffgram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_BBG_ZALRORENTranCisDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is added to xs at most once. The code below skips the add when a
            ' matching schema is already registered under the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The set can hold several schemas for one namespace, so each candidate is written out
            ' and compared with the dataset schema byte by byte.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated before each write.
                        ' Without this, bytes from an earlier candidate would remain and the
                        ' lengths would never match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A different length rules a candidate out without reading any bytes. For
                        ' example, 2048 bytes against 2050 bytes goes straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together while the bytes agree. Because the
                            ' lengths are equal, the loop ends at the first unequal byte or when
                            ' s1 is fully read.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The type is then returned
                            ' without adding the schema again.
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
            ' Reached when the namespace is not yet in the set or no candidate matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _RadarAuditTrnDataTable
        Inherits TypedTableBase(Of _RadarAuditTrnRow)
        
        ''' <summary>
        ''' These column fields are filled by InitClass for a new table or by InitVars after
        ''' deserialization and Clone. The *Column properties return them directly, so they are
        ''' Nothing until one of those two methods has run.
        ''' </summary>
        Private columnFundName As DataColumn
        
        Private columnAttribute As DataColumn
        
        Private columnnvType As DataColumn
        
        Private columnLimitType As DataColumn
        
        Private columnmnTestValue As DataColumn
        
        Private columnmnDeno As DataColumn
        
        Private columnfMandate As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnCo_ID As DataColumn
        
        Private columnValueDate As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket InitClass, so the columns and the unique constraint
            ' are set up as a single initialization step.
            Me.TableName = "_RadarAuditTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings from an existing DataTable; no columns are created
            ' and the column fields stay unset. The source table must belong to a DataSet, because
            ' its DataSet is read below.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its dataset. Otherwise this table keeps the value it inherits from the dataset
            ' that contains it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, two cultures that both
            ' print as the same name count as equal and nothing is copied.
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
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars then points the cached fields at those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AttributeColumn() As DataColumn
            Get
                Return Me.columnAttribute
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nvTypeColumn() As DataColumn
            Get
                Return Me.columnnvType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LimitTypeColumn() As DataColumn
            Get
                Return Me.columnLimitType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property mnTestValueColumn() As DataColumn
            Get
                Return Me.columnmnTestValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property mnDenoColumn() As DataColumn
            Get
                Return Me.columnmnDeno
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fMandateColumn() As DataColumn
            Get
                Return Me.columnfMandate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Co_IDColumn() As DataColumn
            Get
                Return Me.columnCo_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The value is the number of rows in Rows, deleted rows included, because Rows
                ' still holds rows whose state is Deleted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _RadarAuditTrnRow
            Get
                ' An index outside 0 to Count-1 throws from the Rows indexer before any cast
                ' happens.
                Return CType(Me.Rows(index),_RadarAuditTrnRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event _RadarAuditTrnRowChanging As _RadarAuditTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event _RadarAuditTrnRowChanged As _RadarAuditTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event _RadarAuditTrnRowDeleting As _RadarAuditTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event _RadarAuditTrnRowDeleted As _RadarAuditTrnRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub Add_RadarAuditTrnRow(ByVal row As _RadarAuditTrnRow)
            ' The row should come from New_RadarAuditTrnRow on this table. Rows.Add rejects a row
            ' that belongs to another table, and a key clash raises ConstraintException.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function Add_RadarAuditTrnRow(ByVal FundName As String, ByVal Attribute As String, ByVal nvType As String, ByVal LimitType As String, ByVal mnTestValue As Decimal, ByVal mnDeno As Decimal, ByVal fMandate As Double, ByVal qFundCode As String, ByVal qStockCode As String, ByVal Co_ID As String, ByVal ValueDate As Date) As _RadarAuditTrnRow
            ' The row is created detached. Assigning ItemArray and then calling Rows.Add runs the
            ' null, length and key checks.
            Dim row_RadarAuditTrnRow As _RadarAuditTrnRow = CType(Me.NewRow,_RadarAuditTrnRow)
            ' The array order must match the column order set up in InitClass. For example,
            ' mnTestValue is the fifth entry and lands in the fifth column; swapping it with
            ' mnDeno would silently exchange the two Decimal values.
            Dim columnValuesArray() As Object = New Object() {FundName, Attribute, nvType, LimitType, mnTestValue, mnDeno, fMandate, qFundCode, qStockCode, Co_ID, ValueDate}
            row_RadarAuditTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_RadarAuditTrnRow)
            Return row_RadarAuditTrnRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByFundNamenvTypeLimitTypeqStockCodeCo_IDValueDate(ByVal FundName As String, ByVal nvType As String, ByVal LimitType As String, ByVal qStockCode As String, ByVal Co_ID As String, ByVal ValueDate As Date) As _RadarAuditTrnRow
            ' Rows.Find searches the primary key set up in InitClass. The six values must follow
            ' the key's column order, and the method returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {FundName, nvType, LimitType, qStockCode, Co_ID, ValueDate}),_RadarAuditTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the copy through CreateInstance and copies the schema but not
            ' the cached fields. InitVars binds them to the clone's own columns; without it, every
            ' *Column property of the clone would return Nothing.
            Dim cln As _RadarAuditTrnDataTable = CType(MyBase.Clone,_RadarAuditTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it needs an empty table of the same kind, so clones
            ' and copies stay _RadarAuditTrnDataTable.
            Return New _RadarAuditTrnDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are found by name. A name that is missing leaves its field Nothing instead
            ' of throwing, so renaming a column here without changing InitClass breaks the
            ' matching property.
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnAttribute = MyBase.Columns("Attribute")
            Me.columnnvType = MyBase.Columns("nvType")
            Me.columnLimitType = MyBase.Columns("LimitType")
            Me.columnmnTestValue = MyBase.Columns("mnTestValue")
            Me.columnmnDeno = MyBase.Columns("mnDeno")
            Me.columnfMandate = MyBase.Columns("fMandate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnCo_ID = MyBase.Columns("Co_ID")
            Me.columnValueDate = MyBase.Columns("ValueDate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Add calls fixes each column's index, and that index is what
            ' ItemArray in Add_RadarAuditTrnRow depends on.
            Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnAttribute = New DataColumn("Attribute", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttribute)
            Me.columnnvType = New DataColumn("nvType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnvType)
            Me.columnLimitType = New DataColumn("LimitType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitType)
            Me.columnmnTestValue = New DataColumn("mnTestValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnTestValue)
            Me.columnmnDeno = New DataColumn("mnDeno", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnDeno)
            Me.columnfMandate = New DataColumn("fMandate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfMandate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnCo_ID = New DataColumn("Co_ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCo_ID)
            Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            ' The final true makes these six columns the primary key. Two rows that differ only in
            ' Attribute, mnTestValue, mnDeno, fMandate or qFundCode therefore clash and raise
            ' ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnFundName, Me.columnnvType, Me.columnLimitType, Me.columnqStockCode, Me.columnCo_ID, Me.columnValueDate}, true))
            ' Every column rejects DBNull. A row whose fields were never assigned cannot be added,
            ' and each MaxLength rejects longer strings when the value is set.
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            Me.columnAttribute.AllowDBNull = false
            Me.columnAttribute.MaxLength = 150
            Me.columnnvType.AllowDBNull = false
            ' nvType and Co_ID accept at most 3 characters, for example "ABCD" is refused for
            ' either column.
            Me.columnnvType.MaxLength = 3
            Me.columnLimitType.AllowDBNull = false
            Me.columnLimitType.MaxLength = 50
            ' The two mn columns hold Decimal, while fMandate holds Double, so values copied
            ' between them pass through a numeric conversion.
            Me.columnmnTestValue.AllowDBNull = false
            Me.columnmnDeno.AllowDBNull = false
            Me.columnfMandate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 50
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnCo_ID.AllowDBNull = false
            Me.columnCo_ID.MaxLength = 3
            Me.columnValueDate.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function New_RadarAuditTrnRow() As _RadarAuditTrnRow
            ' The new row is detached and counts toward nothing until it is passed to
            ' Add_RadarAuditTrnRow.
            Return CType(Me.NewRow,_RadarAuditTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this to build each row. Every row in this table is therefore a
            ' _RadarAuditTrnRow, which is what the casts in Item and the event methods rely on.
            Return New _RadarAuditTrnRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' The base class uses this type when it creates arrays of rows, for example in Select
            ' results.
            Return GetType(_RadarAuditTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' RowChanged fires after an add or a field change is committed. e.Action tells
            ' subscribers which of these happened.
            MyBase.OnRowChanged(e)
            If (Not (Me._RadarAuditTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent _RadarAuditTrnRowChanged(Me, New _RadarAuditTrnRowChangeEvent(CType(e.Row,_RadarAuditTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' RowChanging fires before the change is applied. An exception from a subscriber
            ' propagates and the change does not go through.
            MyBase.OnRowChanging(e)
            If (Not (Me._RadarAuditTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent _RadarAuditTrnRowChanging(Me, New _RadarAuditTrnRowChangeEvent(CType(e.Row,_RadarAuditTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._RadarAuditTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent _RadarAuditTrnRowDeleted(Me, New _RadarAuditTrnRowChangeEvent(CType(e.Row,_RadarAuditTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._RadarAuditTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent _RadarAuditTrnRowDeleting(Me, New _RadarAuditTrnRowChangeEvent(CType(e.Row,_RadarAuditTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Remove_RadarAuditTrnRow(ByVal row As _RadarAuditTrnRow)
            ' The row must belong to this table's Rows; it is removed outright rather than marked
            ' Deleted.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
