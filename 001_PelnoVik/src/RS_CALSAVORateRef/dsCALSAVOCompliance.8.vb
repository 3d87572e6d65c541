' Defines part of a strongly typed DataSet with two tables: threshold tiers keyed by a text tier
' ID holding an amount, two flags and a keyed-in date and user, and approval limits by user, asset
' class and company. Column objects are built and constrained once in InitClass and cached in
' fields. InitVars rebinds those fields by column name when the table is rebuilt by Clone or
' deserialization, so the typed column accessors point at the live columns. Rows come from NewRow,
' which calls NewRowFromBuilder and so yields typed rows. Each base row change or delete
' notification is re-raised as a typed event carrying that row. GetTypedTableSchema describes the
' table for XML serialization and adds the dataset schema to a schema set only when an identical
' one is not already there.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOThresholdTierCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOThresholdTierCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row is deleted, with the row already cast to the
        ''' typed row class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOThresholdTierCalsavoRowDeleting As aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after deletion, when the row's state is Deleted and reading its
        ''' current values throws.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOThresholdTierCalsavoRowDeleted As aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been created by this table, for example by
        ''' NewaaDORDAVIOThresholdTierCalsavoRow. Adding a row from another table, or one already in
        ''' a table, throws, and so does a qTierID that duplicates an existing row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaDORDAVIOThresholdTierCalsavoRow(ByVal row As aaDORDAVIOThresholdTierCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaDORDAVIOThresholdTierCalsavoRow(ByVal qTierID As String, ByVal Amount As Decimal, ByVal TriggerFlag As Boolean, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOThresholdTierCalsavoRow
            ' NewRow goes through NewRowFromBuilder below, which is why this cast to the typed row
            ' succeeds.
            Dim rowaaDORDAVIOThresholdTierCalsavoRow As aaDORDAVIOThresholdTierCalsavoRow = CType(Me.NewRow,aaDORDAVIOThresholdTierCalsavoRow)
            ' ItemArray assigns by position, so this order must match the order columns are added
            ' in InitClass: qTierID, Amount, TriggerFlag, ActiveFlag, KeyInDate, KeyInBy.
            Dim columnValuesArray() As Object = New Object() {qTierID, Amount, TriggerFlag, ActiveFlag, KeyInDate, KeyInBy}
            ' Each value is converted to its column type here, and a qTierID over 25 characters or
            ' a KeyInBy over 50 throws before the row is added.
            rowaaDORDAVIOThresholdTierCalsavoRow.ItemArray = columnValuesArray
            ' Adding enforces the qTierID unique constraint and the non-null rules, so a duplicate
            ' tier ID throws and the row is not added.
            Me.Rows.Add(rowaaDORDAVIOThresholdTierCalsavoRow)
            Return rowaaDORDAVIOThresholdTierCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqTierID(ByVal qTierID As String) As aaDORDAVIOThresholdTierCalsavoRow
            ' Find searches the single-column primary key on qTierID, hence the one-element key
            ' array, and returns Nothing when no row matches, so callers must check the result.
            Return CType(Me.Rows.Find(New Object() {qTierID}),aaDORDAVIOThresholdTierCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars rebinds the column fields to the clone's own columns by name, so the
            ' clone's typed properties do not point at this table's columns.
            Dim cln As aaDORDAVIOThresholdTierCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOThresholdTierCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base table whenever it needs a fresh instance, as in Clone, so copies
            ' stay of this typed class.
            Return New aaDORDAVIOThresholdTierCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by name and yields Nothing for an unknown name, so a column renamed in
            ' InitClass must be renamed here too or its field ends up Nothing.
            Me.columnqTierID = MyBase.Columns("qTierID")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnTriggerFlag = MyBase.Columns("TriggerFlag")
            Me.columnActiveFlag = MyBase.Columns("ActiveFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes the positions that ItemArray relies on in
            ' AddaDORDAVIOThresholdTierCalsavoRow.
            Me.columnqTierID = New Global.System.Data.DataColumn("qTierID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTierID)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnTriggerFlag = New Global.System.Data.DataColumn("TriggerFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTriggerFlag)
            Me.columnActiveFlag = New Global.System.Data.DataColumn("ActiveFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveFlag)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes qTierID the primary key, which FindByqTierID needs for
            ' Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTierID}, true))
            ' qTierID may be neither null nor duplicated, matching the primary-key constraint
            ' above.
            Me.columnqTierID.AllowDBNull = false
            Me.columnqTierID.Unique = true
            ' qTierID values are limited to 25 characters.
            Me.columnqTierID.MaxLength = 25
            ' Every column in this table is required, so a row from
            ' NewaaDORDAVIOThresholdTierCalsavoRow needs each value set before it can be added.
            Me.columnAmount.AllowDBNull = false
            Me.columnTriggerFlag.AllowDBNull = false
            Me.columnActiveFlag.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOThresholdTierCalsavoRow() As aaDORDAVIOThresholdTierCalsavoRow
            ' The returned row is detached and joins the table only when passed to
            ' AddaDORDAVIOThresholdTierCalsavoRow.
            Return CType(Me.NewRow,aaDORDAVIOThresholdTierCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Creating typed rows here is what makes the casts in NewaaDORDAVIOThresholdTierCalsavoRow and
            ' AddaDORDAVIOThresholdTierCalsavoRow valid.
            Return New aaDORDAVIOThresholdTierCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The reported row type must match the class that NewRowFromBuilder creates.
            Return GetType(aaDORDAVIOThresholdTierCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so untyped RowChanged handlers see the change before the
            ' typed event is raised.
            MyBase.OnRowChanged(e)
            ' Testing the backing delegate skips building typed event args when no handler is
            ' subscribed. The same pattern is used in the three overrides below.
            If (Not (Me.aaDORDAVIOThresholdTierCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOThresholdTierCalsavoRowChanged(Me, New aaDORDAVIOThresholdTierCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOThresholdTierCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' A handler of the typed changing event can throw to stop the change, as with the base
            ' RowChanging event.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOThresholdTierCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOThresholdTierCalsavoRowChanging(Me, New aaDORDAVIOThresholdTierCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOThresholdTierCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row passed on is already in the Deleted state, so handlers can read only its
            ' original values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOThresholdTierCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOThresholdTierCalsavoRowDeleted(Me, New aaDORDAVIOThresholdTierCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOThresholdTierCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires while the row still holds its current values, unlike the Deleted
            ' event.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOThresholdTierCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOThresholdTierCalsavoRowDeleting(Me, New aaDORDAVIOThresholdTierCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOThresholdTierCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOThresholdTierCalsavoRow(ByVal row As aaDORDAVIOThresholdTierCalsavoRow)
            ' Remove deletes the row and drops it from the collection at once, leaving no pending
            ' deletion to send to a database. Calling Delete on the row keeps the deletion pending
            ' instead.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the serialization type: any number of elements from the XML Schema namespace,
            ' then one diffgram element, plus fixed attributes naming the dataset namespace and
            ' this table class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is used only to supply the namespace and the full dataset
            ' schema.
            Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the schema object model marks an unbounded MaxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of 1, so exactly one diffgram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOThresholdTierCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is added to the set only if no schema with the same target
            ' namespace has byte-identical serialized text, so repeated calls for several tables
            ' add no duplicates.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the serialized dataset schema once, while s2 is refilled for each
                    ' candidate schema.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 drops the previous candidate's bytes so its length reflects
                        ' only the current one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first test, and only equal-length streams are
                        ' compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from both streams. For two 100-byte schemas
                            ' that differ at the 40th byte, the loop stops with Position 40, not
                            ' 100, and that candidate is skipped.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already in the set, so the type is
                                ' returned without adding the dataset schema again.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early return and on exceptions, so both streams are closed on
                    ' every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the set has no schema for this namespace or none of them matched byte
            ' for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _Limit_ApprovalLimitCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of _Limit_ApprovalLimitCalsavoRow)
        
        ''' <summary>
        ''' The column fields are set when the columns are built or rebound, and the Column
        ''' properties below return them as they are.
        ''' </summary>
        Private columnqUserID As Global.System.Data.DataColumn
        
        Private columnComplianceAssetClass As Global.System.Data.DataColumn
        
        Private columnqCompanyID As Global.System.Data.DataColumn
        
        Private columnApprovalLimit As Global.System.Data.DataColumn
        
        Private columnActiveFlag As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' A fixed table name, which dataset-level lookups and XML serialization use.
            Me.TableName = "_Limit_ApprovalLimitCalsavo"
            ' BeginInit defers constraint and expression setup until EndInit, so InitClass can add
            ' columns and constraints in any order.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies only table-level settings from an existing table, not its columns or rows.
            ' The source must belong to a DataSet, because its DataSet settings are read.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' dataset's value, so otherwise this table keeps inheriting from whichever dataset it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from serialized data, so only the cached
            ' column fields need rebinding by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplianceAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplianceAssetClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApprovalLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovalLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActiveFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActiveFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked Deleted whose deletion has not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_ApprovalLimitCalsavoRow
            Get
                ' Index is a position in Rows, and any value outside 0 to Count - 1 throws.
                Return CType(Me.Rows(index),_Limit_ApprovalLimitCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events that pass the affected row as
        ''' _Limit_ApprovalLimitCalsavoRow together with the change action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_ApprovalLimitCalsavoRowChanging As _Limit_ApprovalLimitCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_ApprovalLimitCalsavoRowChanged As _Limit_ApprovalLimitCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_ApprovalLimitCalsavoRowDeleting As _Limit_ApprovalLimitCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_ApprovalLimitCalsavoRowDeleted As _Limit_ApprovalLimitCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
