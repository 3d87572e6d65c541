' Defines two typed tables nested in the dsCALSAVOCompliance data set, each with fields that cache
' its columns so rows can be reached through typed members. The first table keys rows on qTierID.
' It offers add, find and remove helpers, a clone that rebinds its column fields, and overrides
' that forward the base row notifications as typed events. GetTypedTableSchema gives the XML
' schema used when the table is serialized, and adds the data set schema to the caller's set
' unless a byte-identical copy is already there. The second table exposes its columns through
' read-only properties and offers a row count and an indexer. The constructors of the second table
' call InitClass or InitVars, and the column fields stay Nothing until one of them has run.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOCompliance
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOThresholdTierCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOThresholdTierCalsavoRow)
        
        ''' <summary>
        ''' Cached reference to the qTierID column. InitClass makes it required, unique, at most 25
        ''' characters, and the primary key that FindByqTierID searches.
        ''' </summary>
        Private columnqTierID As DataColumn
        
        Private columnAmount As DataColumn
        
        ''' <summary>
        ''' TriggerFlag and ActiveFlag are separate required Boolean columns, so a row must supply
        ''' both flags before it can be added.
        ''' </summary>
        Private columnTriggerFlag As DataColumn
        
        Private columnActiveFlag As DataColumn
        
        ''' <summary>
        ''' KeyInDate and KeyInBy are also required, so a row missing either one is rejected when it
        ''' is added, not when it is saved.
        ''' </summary>
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        ''' <summary>
        ''' Raised from OnRowDeleting, and only when at least one handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOThresholdTierCalsavoRowDeleting As aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOThresholdTierCalsavoRowDeleted As aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow or NewaaDORDAVIOThresholdTierCalsavoRow. The
        ''' unique key and the non-null rules are checked here, at the point of the add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOThresholdTierCalsavoRow(ByVal row As aaDORDAVIOThresholdTierCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOThresholdTierCalsavoRow(ByVal qTierID As String, ByVal Amount As Decimal, ByVal TriggerFlag As Boolean, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOThresholdTierCalsavoRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds
            ' for rows created by this table.
            Dim rowaaDORDAVIOThresholdTierCalsavoRow As aaDORDAVIOThresholdTierCalsavoRow = CType(Me.NewRow,aaDORDAVIOThresholdTierCalsavoRow)
            ' The array order must match the column order that InitClass set up: qTierID, Amount,
            ' TriggerFlag, ActiveFlag, KeyInDate, KeyInBy. Swapping two arguments of different
            ' types fails the conversion when ItemArray is assigned.
            Dim columnValuesArray() As Object = New Object() {qTierID, Amount, TriggerFlag, ActiveFlag, KeyInDate, KeyInBy}
            rowaaDORDAVIOThresholdTierCalsavoRow.ItemArray = columnValuesArray
            ' Adding a second row with the same qTierID, for example "T1" twice, throws a
            ' constraint exception here, and the first row is left in place.
            Me.Rows.Add(rowaaDORDAVIOThresholdTierCalsavoRow)
            Return rowaaDORDAVIOThresholdTierCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqTierID(ByVal qTierID As String) As aaDORDAVIOThresholdTierCalsavoRow
            ' The search uses the primary key made by Constraint1, so it needs exactly one key
            ' value. It returns Nothing when no row matches, and it compares strings according to
            ' the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qTierID}),aaDORDAVIOThresholdTierCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base clone copies the schema into a fresh instance from CreateInstance, but the
            ' typed column fields of that copy are still empty.
            Dim cln As aaDORDAVIOThresholdTierCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOThresholdTierCalsavoDataTable)
            ' Rebinds the clone's column fields by name. Without this step, the typed column
            ' accessors of the clone would return Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this override when it clones or copies the table, so the result
            ' keeps this typed subclass and is not a plain DataTable.
            Return New aaDORDAVIOThresholdTierCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up each column by name in a schema that already exists. A missing name leaves
            ' its field as Nothing and raises no error here.
            Me.columnqTierID = MyBase.Columns("qTierID")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnTriggerFlag = MyBase.Columns("TriggerFlag")
            Me.columnActiveFlag = MyBase.Columns("ActiveFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes each column's ordinal, and both ItemArray
            ' in the add function and the schema depend on that order.
            Me.columnqTierID = New DataColumn("qTierID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTierID)
            Me.columnAmount = New DataColumn("Amount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnTriggerFlag = New DataColumn("TriggerFlag", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTriggerFlag)
            Me.columnActiveFlag = New DataColumn("ActiveFlag", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveFlag)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final argument true makes this constraint the table's PrimaryKey, which
            ' Rows.Find requires.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqTierID}, true))
            Me.columnqTierID.AllowDBNull = false
            Me.columnqTierID.Unique = true
            ' Assigning a qTierID longer than 25 characters to a row of this table throws, and the
            ' value is not cut short.
            Me.columnqTierID.MaxLength = 25
            ' Amount and the following columns have no default value, so a row left unset here
            ' holds DBNull and is refused when it is added.
            Me.columnAmount.AllowDBNull = false
            Me.columnTriggerFlag.AllowDBNull = false
            Me.columnActiveFlag.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            ' KeyInBy values may be at most 50 characters.
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOThresholdTierCalsavoRow() As aaDORDAVIOThresholdTierCalsavoRow
            ' Returns a detached row that is not yet in Rows. The caller fills every required
            ' column and then passes the row to AddaaDORDAVIOThresholdTierCalsavoRow.
            Return CType(Me.NewRow,aaDORDAVIOThresholdTierCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this builder, which makes every row of this table an
            ' aaDORDAVIOThresholdTierCalsavoRow. The CType casts in the event overrides rely on
            ' that.
            Return New aaDORDAVIOThresholdTierCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds, so it can work with the typed row
            ' collection.
            Return GetType(aaDORDAVIOThresholdTierCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so handlers of the untyped RowChanged event run before
            ' the typed event is raised.
            MyBase.OnRowChanged(e)
            ' The typed event argument is built only when a handler is attached, so unobserved
            ' changes cost no extra allocation.
            If (Not (Me.aaDORDAVIOThresholdTierCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOThresholdTierCalsavoRowChanged(Me, New aaDORDAVIOThresholdTierCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOThresholdTierCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same order as OnRowChanged: the base RowChanging handlers run first, then the typed
            ' Changing event is raised with the same row and action.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOThresholdTierCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOThresholdTierCalsavoRowChanging(Me, New aaDORDAVIOThresholdTierCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOThresholdTierCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Forwards the deletion to typed handlers after the base handlers. By this point the
            ' row is already marked deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOThresholdTierCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOThresholdTierCalsavoRowDeleted(Me, New aaDORDAVIOThresholdTierCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOThresholdTierCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, with the row still readable, and after the
            ' base RowDeleting handlers.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOThresholdTierCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOThresholdTierCalsavoRowDeleting(Me, New aaDORDAVIOThresholdTierCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOThresholdTierCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOThresholdTierCalsavoRow(ByVal row As aaDORDAVIOThresholdTierCalsavoRow)
            ' Rows.Remove takes the row out of the table at once. Unlike DataRow.Delete, it leaves
            ' no pending deletion for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type that describes this table in XML. It is a sequence of two
            ' wildcards plus two fixed attributes.
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
            ' The first wildcard allows zero or more elements from the XML Schema namespace.
            ' Decimal.MaxValue is how the object model writes an unbounded maximum.
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the DataSet diffgram
            ' namespace. Lax processing validates content only when a matching declaration exists.
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The fixed tableTypeName and namespace attributes let a reader of the schema tell
            ' which typed table and which data set the type belongs to.
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOThresholdTierCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The data set schema is added to the caller's set only when needed. If the set
            ' already holds that target namespace, each schema in it is compared with this one
            ' first.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    ' Serializes this data set's schema once, so it can be compared byte by byte
                    ' with each schema already registered under the same namespace.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' Clears the second stream so that each candidate is written from an empty
                        ' stream and no leftover bytes skew the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ are skipped without reading any
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams while the bytes match. For two 400-byte
                            ' schemas that first differ at byte 120, the loop stops with Position
                            ' 121, which is not 400, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The type is then
                            ' returned without a second Add, which avoids registering an identical
                            ' schema twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit path, including the early return from
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no registered schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _Limit_ApprovalLimitCalsavoDataTable
        Inherits TypedTableBase(Of _Limit_ApprovalLimitCalsavoRow)
        
        ''' <summary>
        ''' Stays Nothing until InitClass or InitVars runs. Each column field of this table follows
        ''' the same rule and is read through its matching property.
        ''' </summary>
        Private columnqUserID As DataColumn
        
        Private columnComplianceAssetClass As DataColumn
        
        Private columnqCompanyID As DataColumn
        
        Private columnApprovalLimit As DataColumn
        
        Private columnActiveFlag As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before InitClass runs. BeginInit and EndInit bracket the schema
            ' setup so it is applied as one initialization.
            MyBase.New
            Me.TableName = "_Limit_ApprovalLimitCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only the table-level settings of an existing table, not its columns or rows.
            ' The table must belong to a data set, because its DataSet settings are read.
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the owning data set's setting.
            ' Otherwise this table keeps inheriting the setting from whichever data set later
            ' holds it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two cultures with the same name count
            ' as equal.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars only rebinds the fields, so InitClass does not run and no columns are added
            ' twice.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUserIDColumn() As DataColumn
            Get
                ' Returns the cached field, so it gives Nothing if read before the constructor's
                ' InitClass or InitVars call has run.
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
        Public ReadOnly Property qCompanyIDColumn() As DataColumn
            Get
                Return Me.columnqCompanyID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApprovalLimitColumn() As DataColumn
            Get
                Return Me.columnApprovalLimit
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
                ' Rows.Count includes rows that are marked deleted but whose changes have not yet
                ' been accepted. Browsable(false) hides this property from designers.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_ApprovalLimitCalsavoRow
            Get
                ' Indexes Rows directly, so an index outside 0 to Count-1 throws, and the returned
                ' row may be one marked deleted.
                Return CType(Me.Rows(index),_Limit_ApprovalLimitCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events. Each one carries the row already cast to
        ''' _Limit_ApprovalLimitCalsavoRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_ApprovalLimitCalsavoRowChanging As _Limit_ApprovalLimitCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_ApprovalLimitCalsavoRowChanged As _Limit_ApprovalLimitCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_ApprovalLimitCalsavoRowDeleting As _Limit_ApprovalLimitCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_ApprovalLimitCalsavoRowDeleted As _Limit_ApprovalLimitCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
