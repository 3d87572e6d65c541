' Defines strongly typed table classes for a DataSet: one holds per-user transaction limits and
' the other holds threshold tiers. Rows are created with NewRow, which goes through
' NewRowFromBuilder so that every row is the typed row class. They are filled in column order and
' added to Rows, where the composite key constraint and the non-null rules are enforced. Typed
' events are raised after the base DataTable notifications. Column fields are set by InitClass
' when a table is built and by InitVars when one is cloned or deserialized, and everything that
' reads them depends on that. GetTypedTableSchema supplies the XML schema used when the table is
' serialized on its own.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Limit_TransactionLimitCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of _Limit_TransactionLimitCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowChanged for every row change, including adds, after the base DataTable
        ''' has already raised RowChanged.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_TransactionLimitCalsavoRowChanged As _Limit_TransactionLimitCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a row is marked deleted, so handlers still see its
        ''' current values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_TransactionLimitCalsavoRowDeleting As _Limit_TransactionLimitCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row is in the deleted state; reading current values at
        ''' that point throws.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_TransactionLimitCalsavoRowDeleted As _Limit_TransactionLimitCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row obtained from this table's NewRow; a row from another table or one already
        ''' added throws, as does a duplicate key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_Limit_TransactionLimitCalsavoRow(ByVal row As _Limit_TransactionLimitCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call; the parameters must stay in the same order as the
        ''' columns created in InitClass, because they are assigned by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_Limit_TransactionLimitCalsavoRow(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal Type As String, ByVal Threshold As Double, ByVal TransactionLimit As Double, ByVal AdditionalLimit As Double, ByVal CheckLevel As Integer, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_TransactionLimitCalsavoRow
            Dim row As _Limit_TransactionLimitCalsavoRow = CType(Me.NewRow,_Limit_TransactionLimitCalsavoRow)
            ' Position matters: index 0 goes to qUserID, index 3 to Threshold, index 9 to KeyInBy,
            ' following the Columns.Add order in InitClass.
            Dim columnValuesArray() As Object = New Object() {qUserID, ComplianceAssetClass, Type, Threshold, TransactionLimit, AdditionalLimit, CheckLevel, ActiveFlag, KeyInDate, KeyInBy}
            ' Assigning ItemArray checks types, MaxLength and nulls for each column, so bad input
            ' fails here, before the row is added.
            row.ItemArray = columnValuesArray
            ' Adding checks the composite key; a second row with the same user, asset class and
            ' type throws ConstraintException.
            Me.Rows.Add(row)
            Return row
        End Function
        
        ''' <summary>
        ''' Looks up by the three-column primary key set in InitClass; returns Nothing when no row
        ''' matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUserIDComplianceAssetClassType(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal Type As String) As _Limit_TransactionLimitCalsavoRow
            ' Key values must be in primary key order (user, asset class, type), not in
            ' parameter-name order.
            Return CType(Me.Rows.Find(New Object() {qUserID, ComplianceAssetClass, Type}),_Limit_TransactionLimitCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance made by CreateInstance, but the typed
        ''' column fields are not set, so InitVars rebinds them before the clone is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _Limit_TransactionLimitCalsavoDataTable = CType(MyBase.Clone,_Limit_TransactionLimitCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base class when it needs an empty table of the same type, for example
            ' during Clone.
            Return New _Limit_TransactionLimitCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqUserID = MyBase.Columns("qUserID")
            Me.columnComplianceAssetClass = MyBase.Columns("ComplianceAssetClass")
            Me.columnType = MyBase.Columns("Type")
            Me.columnThreshold = MyBase.Columns("Threshold")
            Me.columnTransactionLimit = MyBase.Columns("TransactionLimit")
            Me.columnAdditionalLimit = MyBase.Columns("AdditionalLimit")
            Me.columnCheckLevel = MyBase.Columns("CheckLevel")
            Me.columnActiveFlag = MyBase.Columns("ActiveFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqUserID = New Global.System.Data.DataColumn("qUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUserID)
            Me.columnComplianceAssetClass = New Global.System.Data.DataColumn("ComplianceAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplianceAssetClass)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnThreshold = New Global.System.Data.DataColumn("Threshold", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThreshold)
            Me.columnTransactionLimit = New Global.System.Data.DataColumn("TransactionLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionLimit)
            Me.columnAdditionalLimit = New Global.System.Data.DataColumn("AdditionalLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalLimit)
            Me.columnCheckLevel = New Global.System.Data.DataColumn("CheckLevel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckLevel)
            Me.columnActiveFlag = New Global.System.Data.DataColumn("ActiveFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveFlag)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The last argument marks the constraint as the primary key, which lets Rows.Find work
            ' and rejects duplicate (qUserID, ComplianceAssetClass, Type) combinations.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUserID, Me.columnComplianceAssetClass, Me.columnType}, true))
            Me.columnqUserID.AllowDBNull = false
            ' Setting a string longer than 50 characters on this column throws, so values from
            ' input must be trimmed or checked first.
            Me.columnqUserID.MaxLength = 50
            Me.columnComplianceAssetClass.AllowDBNull = false
            Me.columnComplianceAssetClass.MaxLength = 10
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 20
            ' None of these columns has a default value, so a row from NewRow holds DBNull in each
            ' of them and must have all of them set before Rows.Add, or NoNullAllowedException is
            ' thrown.
            Me.columnThreshold.AllowDBNull = false
            Me.columnTransactionLimit.AllowDBNull = false
            Me.columnAdditionalLimit.AllowDBNull = false
            Me.columnCheckLevel.AllowDBNull = false
            Me.columnActiveFlag.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_Limit_TransactionLimitCalsavoRow() As _Limit_TransactionLimitCalsavoRow
            ' The returned row is detached and does not count in Rows until it is passed to
            ' Add_Limit_TransactionLimitCalsavoRow.
            Return CType(Me.NewRow,_Limit_TransactionLimitCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by NewRow, which is why rows from this table can be cast to the typed row
            ' class.
            Return New _Limit_TransactionLimitCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row class to expect, so typed row arrays are created with
            ' the right element type.
            Return GetType(_Limit_TransactionLimitCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so DataTable.RowChanged subscribers are notified before
            ' subscribers to the typed event.
            MyBase.OnRowChanged(e)
            ' Checks the event's backing delegate so that no event-args object is allocated when
            ' nobody is listening.
            If (Not (Me._Limit_TransactionLimitCalsavoRowChangedEvent) Is Nothing) Then
                ' e.Action distinguishes the cases: a new row arrives with Add, and an edited
                ' field with Change.
                RaiseEvent _Limit_TransactionLimitCalsavoRowChanged(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed; an exception thrown by a handler stops the
            ' change.
            MyBase.OnRowChanging(e)
            If (Not (Me._Limit_TransactionLimitCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent _Limit_TransactionLimitCalsavoRowChanging(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed event follows the base RowDeleted notification, and e.Action is Delete.
            MyBase.OnRowDeleted(e)
            If (Not (Me._Limit_TransactionLimitCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent _Limit_TransactionLimitCalsavoRowDeleted(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' A handler that throws here cancels the delete, because the row has not yet changed
            ' state.
            MyBase.OnRowDeleting(e)
            If (Not (Me._Limit_TransactionLimitCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent _Limit_TransactionLimitCalsavoRowDeleting(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_Limit_TransactionLimitCalsavoRow(ByVal row As _Limit_TransactionLimitCalsavoRow)
            ' Rows.Remove deletes and then accepts the change, so the row leaves the table without
            ' leaving a Deleted row for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance provides both the namespace for the fixed attribute and the
            ' full schema to register.
            Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to unbounded occurrences let the inline schema part be absent or repeated.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear at least once, because it carries the row data.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed value means any XML whose namespace attribute differs from this DataSet's
            ' namespace fails validation.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_Limit_TransactionLimitCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas with the same target namespace are compared; if there are none, control
            ' goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once, and each candidate is compared
                    ' against these bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Reuses one stream per candidate by truncating it instead of allocating a
                        ' new one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot be equal, so the byte loop runs only
                        ' when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end or at the first
                            ' differing pair; for two 100-byte streams that differ at offset 40,
                            ' s1 stops at position 41.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means this schema is already registered, so the
                            ' type is returned without adding a duplicate to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams whether the method returns early from
                    ' the loop or falls through.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or none of its schemas matched byte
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
    Partial Public Class aaDORDAVIOThresholdTierCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOThresholdTierCalsavoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The base constructor runs before any table settings are assigned.
            MyBase.New
            ' The table name must be set before InitClass so the columns are created under the
            ' correct table.
            Me.TableName = "aaDORDAVIOThresholdTierCalsavo"
            ' BeginInit and EndInit bracket column setup, so table initialization is completed
            ' only after InitClass has built everything.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' DataSet's values; otherwise this table keeps following the DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form rather than by reference.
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
            ' The base constructor restores columns and rows from the serialized data, so InitVars
            ' only needs to rebind the column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTierIDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the column field set by InitClass or InitVars; this is Nothing until one
                ' of them has run.
                Return Me.columnqTierID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                ' Same field binding as the other column properties; Nothing if the name in
                ' InitVars does not match the schema.
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TriggerFlagColumn() As Global.System.Data.DataColumn
            Get
                ' Useful for building expressions or finding column ordinals without hard-coding
                ' the column name.
                Return Me.columnTriggerFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActiveFlagColumn() As Global.System.Data.DataColumn
            Get
                ' Holds the same ActiveFlag column name as the limit table, but the DataColumn
                ' belongs to this table.
                Return Me.columnActiveFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the field for KeyInDate, bound the same way as the other column
                ' properties.
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the field for KeyInBy, bound the same way as the other column
                ' properties.
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOThresholdTierCalsavoRow
            Get
                ' The index is passed directly to Rows, so an out-of-range value throws there; the
                ' cast works because NewRowFromBuilder produces only typed rows.
                Return CType(Me.Rows(index),aaDORDAVIOThresholdTierCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised before a row change is committed, so a handler can stop the change by throwing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOThresholdTierCalsavoRowChanging As aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a row change has been committed to the table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOThresholdTierCalsavoRowChanged As aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
