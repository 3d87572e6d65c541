' Defines typed DataTable code for two tables: a threshold tier table keyed by qTierID and an
' approval limit table keyed by the qUserID, ComplianceAssetClass and qCompanyID columns together.
' InitClass builds the first table's columns, key and limits. InitVars instead looks existing
' columns up by name, so Clone and the deserialization constructor can point the typed column
' fields at the copy's own columns. NewRow reaches NewRowFromBuilder, which is why the casts to
' the typed row classes succeed. Row-change overrides raise typed events after the base events
' run. GetTypedTableSchema supplies the XML schema for serialization and registers the DataSet
' schema in the caller's schema set at most once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVOCompliance
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOThresholdTierCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOThresholdTierCalsavoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOThresholdTierCalsavoRow(ByVal qTierID As String, ByVal Amount As Decimal, ByVal TriggerFlag As Boolean, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOThresholdTierCalsavoRow
            ' NewRow goes through the NewRowFromBuilder override below, so the returned DataRow is
            ' already the typed row and this cast cannot fail.
            Dim rowaaDORDAVIOThresholdTierCalsavoRow As aaDORDAVIOThresholdTierCalsavoRow = CType(Me.NewRow,aaDORDAVIOThresholdTierCalsavoRow)
            ' The value order must match the column order created in InitClass (qTierID, Amount,
            ' TriggerFlag, ActiveFlag, KeyInDate, KeyInBy), because ItemArray assigns by position,
            ' not by name.
            Dim columnValuesArray() As Object = New Object() {qTierID, Amount, TriggerFlag, ActiveFlag, KeyInDate, KeyInBy}
            rowaaDORDAVIOThresholdTierCalsavoRow.ItemArray = columnValuesArray
            ' Constraints are checked when the row joins the table. A qTierID that is already
            ' present breaks the primary-key constraint, so the row is not added and an exception
            ' is raised instead.
            Me.Rows.Add(rowaaDORDAVIOThresholdTierCalsavoRow)
            Return rowaaDORDAVIOThresholdTierCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqTierID(ByVal qTierID As String) As aaDORDAVIOThresholdTierCalsavoRow
            ' Rows.Find searches the primary key, which InitClass sets to qTierID through the
            ' unique constraint flagged as primary. It returns Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {qTierID}),aaDORDAVIOThresholdTierCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but not the typed column fields. InitVars must run
            ' on the copy, or its column properties would return Nothing.
            Dim cln As aaDORDAVIOThresholdTierCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOThresholdTierCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy create the new table through this method, so copies keep the
            ' typed class instead of becoming a plain DataTable.
            Return New aaDORDAVIOThresholdTierCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so a renamed column here would leave its field as
            ' Nothing without raising an error.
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
            ' Each column is created with no namespace and mapped as an XML element. The order of
            ' the Add calls fixes the positional order that AddaaDORDAVIOThresholdTierCalsavoRow
            ' relies on.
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
            ' The final True makes this unique constraint the table's primary key, which is what
            ' FindByqTierID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTierID}, true))
            ' qTierID must be present, unique and at most 25 characters. KeyInBy is limited to 50
            ' characters, and no column in this table accepts DBNull.
            Me.columnqTierID.AllowDBNull = false
            Me.columnqTierID.Unique = true
            Me.columnqTierID.MaxLength = 25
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
            ' The row is created with this table's schema but stays detached until it is passed to
            ' Rows.Add.
            Return CType(Me.NewRow,aaDORDAVIOThresholdTierCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable calls this whenever it builds a row, so every row in this table is the
            ' typed class.
            Return New aaDORDAVIOThresholdTierCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type to use when it builds typed row arrays.
            Return GetType(aaDORDAVIOThresholdTierCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers are notified before
            ' typed ones. The event args are only allocated when a typed handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOThresholdTierCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOThresholdTierCalsavoRowChanged(Me, New aaDORDAVIOThresholdTierCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOThresholdTierCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Typed Changing handlers run before the change is committed, so an exception thrown
            ' there stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOThresholdTierCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOThresholdTierCalsavoRowChanging(Me, New aaDORDAVIOThresholdTierCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOThresholdTierCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Forwards the deletion notice as a typed event. The row passed on is already in the
            ' Deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOThresholdTierCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOThresholdTierCalsavoRowDeleted(Me, New aaDORDAVIOThresholdTierCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOThresholdTierCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOThresholdTierCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOThresholdTierCalsavoRowDeleting(Me, New aaDORDAVIOThresholdTierCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOThresholdTierCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOThresholdTierCalsavoRow(ByVal row As aaDORDAVIOThresholdTierCalsavoRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ' no pending delete remains for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Called by the XML serializer through the table's schema provider. It builds a
            ' complex type whose content is any XSD-namespace content, zero or more times,
            ' followed by one diffgram element, plus fixed attributes naming the DataSet namespace
            ' and this table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance supplies the namespace and the serializable schema used
            ' below.
            Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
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
            ' The rest of the method adds the DataSet schema to xs unless a byte-identical schema
            ' with the same target namespace is already there. This avoids duplicate registrations
            ' when several tables request the schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The new schema is written once into s1. Each candidate schema already in xs
                    ' under the same namespace is then written into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 before each candidate so bytes from a previous schema cannot
                        ' leak into the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules out equality cheaply before the byte loop runs.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until the end or the first differing
                            ' byte. If s1 is 10 bytes and every byte matches, Position reaches 10
                            ' and the type is returned without adding. A mismatch at the fourth
                            ' byte stops with Position at 4, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams, including on the early Return
                    ' from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no identical schema was found, so the
            ' DataSet schema is registered exactly here.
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
        ''' Creates an empty table under the fixed name. Columns are built by InitClass inside
        ''' BeginInit and EndInit, so column setup completes as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_Limit_ApprovalLimitCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from another table. Case sensitivity, locale and
        ''' namespace are copied only when they differ from the source table's DataSet, otherwise
        ''' they stay inherited. table.DataSet must not be Nothing, because it is read directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names through ToString rather than by object
            ' reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they have no
            ' DataSet-level default to fall back on.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' binds the typed column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These column properties return the cached fields, which are only filled once InitClass
        ''' or InitVars has run.
        ''' </summary>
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
                ' Rows.Count also counts rows marked Deleted until changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_ApprovalLimitCalsavoRow
            Get
                ' The index is zero-based over Rows, so it can return a row in the Deleted state.
                ' An out-of-range index raises an exception rather than returning Nothing.
                Return CType(Me.Rows(index),_Limit_ApprovalLimitCalsavoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_Limit_ApprovalLimitCalsavoRow(ByVal row As _Limit_ApprovalLimitCalsavoRow)
            ' The row must have been created by this table's NewRow; a row that belongs to another
            ' table is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_Limit_ApprovalLimitCalsavoRow(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal qCompanyID As String, ByVal ApprovalLimit As Double, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_ApprovalLimitCalsavoRow
            ' The value order must follow this table's column order: qUserID,
            ' ComplianceAssetClass, qCompanyID, ApprovalLimit, ActiveFlag, KeyInDate, KeyInBy.
            ' ApprovalLimit is a Double here, while the tier table's Amount is a Decimal.
            Dim row_Limit_ApprovalLimitCalsavoRow As _Limit_ApprovalLimitCalsavoRow = CType(Me.NewRow,_Limit_ApprovalLimitCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qUserID, ComplianceAssetClass, qCompanyID, ApprovalLimit, ActiveFlag, KeyInDate, KeyInBy}
            row_Limit_ApprovalLimitCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_Limit_ApprovalLimitCalsavoRow)
            Return row_Limit_ApprovalLimitCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUserIDComplianceAssetClassqCompanyID(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal qCompanyID As String) As _Limit_ApprovalLimitCalsavoRow
            ' The three values form the composite primary key and are matched in key-column order.
            ' A lookup matches only a row whose user, asset class and company all equal the
            ' arguments, and returns Nothing when any one differs.
            Return CType(Me.Rows.Find(New Object() {qUserID, ComplianceAssetClass, qCompanyID}),_Limit_ApprovalLimitCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _Limit_ApprovalLimitCalsavoDataTable = CType(MyBase.Clone,_Limit_ApprovalLimitCalsavoDataTable)
            ' As with the tier table, the clone gets fresh column fields bound to its own columns,
            ' not to those of the source table.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and Copy produce this typed class.
            Return New _Limit_ApprovalLimitCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Rebinds all seven column fields by name after cloning or deserialization. A column
            ' missing from the schema leaves its field as Nothing.
            Me.columnqUserID = MyBase.Columns("qUserID")
            Me.columnComplianceAssetClass = MyBase.Columns("ComplianceAssetClass")
            Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            Me.columnApprovalLimit = MyBase.Columns("ApprovalLimit")
            Me.columnActiveFlag = MyBase.Columns("ActiveFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
    End Class
    
End Class
End Namespace
