' Defines two typed tables of the dsCALSAVOTran dataset. The first holds six required string
' columns keyed by client code, control person code and TIN, and the second exposes thirty-one
' column references through read-only properties. Rows for the first table enter through the Add
' overloads or NewaaDORDAVIOTaxPayerCalsavoRow, are checked against the constraints built in
' InitClass, and are found again by that three-part key. Overridden row events re-raise each
' change or delete as a typed event that carries the typed row. Clone and the deserializing
' constructor both call InitVars, so the column fields are looked up by name among the columns the
' table actually holds.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOTaxPayerCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOTaxPayerCalsavoRow)
        
        '''<summary>
        '''Occurs when a TypedTableBase(Of aaDORDAVIOTaxPayerCalsavoRow) row is deleting.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOTaxPayerCalsavoRowDeleting As aaDORDAVIOTaxPayerCalsavoRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a TypedTableBase(Of aaDORDAVIOTaxPayerCalsavoRow) row has been deleted.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOTaxPayerCalsavoRowDeleted As aaDORDAVIOTaxPayerCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOTaxPayerCalsavoRow(ByVal row As aaDORDAVIOTaxPayerCalsavoRow)
            ' The row must come from this table's NewaaDORDAVIOTaxPayerCalsavoRow; the same key and null
            ' rules apply as for the overload with values.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOTaxPayerCalsavoRow(ByVal qClientCode As String, ByVal qControlPersonCode As String, ByVal qCountryID As String, ByVal TIN As String, ByVal Reason As String, ByVal ReasonDetails As String) As aaDORDAVIOTaxPayerCalsavoRow
            ' NewRow builds the row through NewRowFromBuilder, which is why this cast to the typed
            ' row succeeds. The new row is still detached, so no constraint is checked yet.
            Dim rowaaDORDAVIOTaxPayerCalsavoRow As aaDORDAVIOTaxPayerCalsavoRow = CType(Me.NewRow,aaDORDAVIOTaxPayerCalsavoRow)
            ' The values are positional and must follow the column order set in InitClass:
            ' qClientCode, qControlPersonCode, qCountryID, TIN, Reason, ReasonDetails. Swapping
            ' two arguments puts each value into the wrong column, where it is checked against
            ' that column's length limit.
            Dim columnValuesArray() As Object = New Object() {qClientCode, qControlPersonCode, qCountryID, TIN, Reason, ReasonDetails}
            ' Assigning ItemArray writes every column in one step. A string longer than its
            ' column's MaxLength is rejected here, before the row reaches the table, so a
            ' three-character qCountryID fails at this line.
            rowaaDORDAVIOTaxPayerCalsavoRow.ItemArray = columnValuesArray
            ' Adding the row enforces the non-null rules and the unique key. A second row with the
            ' same qClientCode, qControlPersonCode and TIN as an existing row is rejected and is
            ' not added.
            Me.Rows.Add(rowaaDORDAVIOTaxPayerCalsavoRow)
            ' The same row object that now sits in Rows is returned, so later edits through it
            ' change the table's data directly.
            Return rowaaDORDAVIOTaxPayerCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqClientCodeqControlPersonCodeTIN(ByVal qClientCode As String, ByVal qControlPersonCode As String, ByVal TIN As String) As aaDORDAVIOTaxPayerCalsavoRow
            ' Rows.Find searches on the table's primary key, so the three values must be passed in
            ' key order and qCountryID plays no part. When no row carries the key, Find yields
            ' Nothing and the cast passes Nothing through. For example, rows that share a client
            ' and control person but differ in TIN are told apart only by the third argument.
            Return CType(Me.Rows.Find(New Object() {qClientCode, qControlPersonCode, TIN}),aaDORDAVIOTaxPayerCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema without rows and builds the new table through
            ' CreateInstance, so the result can be cast back to this typed class.
            Dim cln As aaDORDAVIOTaxPayerCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOTaxPayerCalsavoDataTable)
            ' The clone's column fields are rebound by name; without this the typed column
            ' properties and row accessors of the clone would not refer to the clone's own
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning the typed class here keeps Clone, Copy and similar base operations
            ' producing aaDORDAVIOTaxPayerCalsavoDataTable instances instead of plain DataTables.
            Return New aaDORDAVIOTaxPayerCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is looked up by column name in the existing collection, and nothing is
            ' created. If a name is absent, the field ends up Nothing, so the names here must
            ' match those used in InitClass exactly.
            Me.columnqClientCode = MyBase.Columns("qClientCode")
            Me.columnqControlPersonCode = MyBase.Columns("qControlPersonCode")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnTIN = MyBase.Columns("TIN")
            Me.columnReason = MyBase.Columns("Reason")
            Me.columnReasonDetails = MyBase.Columns("ReasonDetails")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which the columns are added defines their ordinal positions, which the
            ' values array in AddaaDORDAVIOTaxPayerCalsavoRow relies on.
            Me.columnqClientCode = New DataColumn("qClientCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqClientCode)
            Me.columnqControlPersonCode = New DataColumn("qControlPersonCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqControlPersonCode)
            Me.columnqCountryID = New DataColumn("qCountryID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnTIN = New DataColumn("TIN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIN)
            Me.columnReason = New DataColumn("Reason", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReason)
            Me.columnReasonDetails = New DataColumn("ReasonDetails", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReasonDetails)
            ' The final True makes this unique constraint the table's primary key. That key is
            ' what Rows.Find uses in FindByqClientCodeqControlPersonCodeTIN, and it forbids two
            ' rows sharing all three values.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqClientCode, Me.columnqControlPersonCode, Me.columnTIN}, true))
            ' Every column of this table is required, so a row missing any of the six values
            ' cannot be added. Each length limit is in characters: 15 for the two codes, 2 for
            ' country and Reason, 25 for TIN and 500 for ReasonDetails.
            Me.columnqClientCode.AllowDBNull = false
            Me.columnqClientCode.MaxLength = 15
            Me.columnqControlPersonCode.AllowDBNull = false
            Me.columnqControlPersonCode.MaxLength = 15
            Me.columnqCountryID.AllowDBNull = false
            Me.columnqCountryID.MaxLength = 2
            Me.columnTIN.AllowDBNull = false
            Me.columnTIN.MaxLength = 25
            Me.columnReason.AllowDBNull = false
            Me.columnReason.MaxLength = 2
            Me.columnReasonDetails.AllowDBNull = false
            Me.columnReasonDetails.MaxLength = 500
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOTaxPayerCalsavoRow() As aaDORDAVIOTaxPayerCalsavoRow
            ' Returns a detached row with this table's schema. All six columns must be filled
            ' before the row is passed to AddaaDORDAVIOTaxPayerCalsavoRow, because the table
            ' accepts no nulls.
            Return CType(Me.NewRow,aaDORDAVIOTaxPayerCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable.NewRow and row loading call this factory, which makes every row of this
            ' table an aaDORDAVIOTaxPayerCalsavoRow.
            Return New aaDORDAVIOTaxPayerCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base table, which uses it when it needs the row
            ' type, for example for row arrays.
            Return GetType(aaDORDAVIOTaxPayerCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so the standard RowChanged event fires before the typed
            ' one and listeners of both see the same completed change.
            MyBase.OnRowChanged(e)
            ' The event's backing field is tested so the typed event-args object is created only
            ' when at least one handler is attached.
            If (Not (Me.aaDORDAVIOTaxPayerCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOTaxPayerCalsavoRowChanged(Me, New aaDORDAVIOTaxPayerCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTaxPayerCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' RowChanging fires before the change is committed, so a typed handler that throws
            ' here stops the change just as a handler of the base event would.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOTaxPayerCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOTaxPayerCalsavoRowChanging(Me, New aaDORDAVIOTaxPayerCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTaxPayerCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time RowDeleted is raised, the row is already marked deleted, so handlers of
            ' the typed event should not read its current values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOTaxPayerCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOTaxPayerCalsavoRowDeleted(Me, New aaDORDAVIOTaxPayerCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTaxPayerCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' RowDeleting is raised while the row still holds its values, which makes this the
            ' last point at which handlers can inspect them before deletion.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOTaxPayerCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOTaxPayerCalsavoRowDeleting(Me, New aaDORDAVIOTaxPayerCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTaxPayerCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOTaxPayerCalsavoRow(ByVal row As aaDORDAVIOTaxPayerCalsavoRow)
            ' Rows.Remove takes the row out of the collection altogether instead of marking it
            ' Deleted, so the row becomes detached and no pending delete remains in the table.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type that XML serialization uses for this table. The type is
            ' returned in every case, and the method's only side effect is on the schema set xs.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance supplies the namespace and the full dataset schema, so this
            ' shared method needs no existing table.
            Dim ds As dsCALSAVOTran = New dsCALSAVOTran()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits any number of elements from the XML Schema namespace,
            ' including none, with lax validation. This leaves room for an inline schema in the
            ' serialized table.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how MaxOccurs expresses an unbounded count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' carries the row data.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Both attributes have fixed values, tying the serialized element to this dataset's
            ' namespace and to this table type name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOTaxPayerCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole dataset schema is taken, not just this table's part, because the table
            ' type lives inside it.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for the same target namespace, each one is
            ' compared with the dataset schema before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1 and reused for every candidate
                    ' in the set.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate so bytes from the previous schema
                        ' cannot affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for candidates whose
                        ' serialized sizes differ.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because writing left their positions at the
                            ' end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Bytes are read from both streams in step, and the loop stops at the
                            ' first pair that differs or when s1 runs out.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the method returns
                            ' without adding the schema a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early Return as well, so both memory streams
                    ' are closed on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the target namespace is absent or no candidate matched, so the dataset
            ' schema is added to the caller's set before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOSecurityCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOSecurityCalsavoRow)
        
        ''' <summary>
        ''' Each of these column fields is bound once the table's columns exist and is returned by
        ''' the matching Column property. Until that binding happens, the field and its property are
        ''' Nothing.
        ''' </summary>
        Private columnqStockCode As DataColumn
        
        ''' <summary>
        ''' The link, code and class fields hold DataColumn references only, so the column's type
        ''' and constraints come from wherever the column is built, not from this field.
        ''' </summary>
        Private columnqEqtLink As DataColumn
        
        Private columnqBndLink As DataColumn
        
        Private columnqCshLink As DataColumn
        
        Private columnqDerLink As DataColumn
        
        Private columnISINCode As DataColumn
        
        Private columnqAssetClass As DataColumn
        
        Private columnComplianceAssetClass As DataColumn
        
        ''' <summary>
        ''' Like the others, this reference is replaced when InitVars runs after cloning or
        ''' deserialization, so callers should fetch it through StockNameColumn instead of keeping
        ''' their own copy.
        ''' </summary>
        Private columnStockName As DataColumn
        
        Private columnDescription As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnIssuedSize As DataColumn
        
        Private columnqIssuerCode As DataColumn
        
        Private columnqKLSESector As DataColumn
        
        Private columnqIntSector As DataColumn
        
        Private columnqAssetAccType As DataColumn
        
        Private columnStockCurrency As DataColumn
        
        Private columnqCountryID As DataColumn
        
        Private columnInactive As DataColumn
        
        Private columnStockCycle As DataColumn
        
        Private columnLowCostMV As DataColumn
        
        Private columnListedFlag As DataColumn
        
        Private columnIslamicFlag As DataColumn
        
        ''' <summary>
        ''' KeyInDate and KeyInBy are separate column references that are bound alongside the others
        ''' and handled no differently by this class.
        ''' </summary>
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnRebatableFlag As DataColumn
        
        Private columnRebateFeeRate As DataColumn
        
        Private columnIDSource As DataColumn
        
        Private columnValMethod As DataColumn
        
        Private columnqUTFLink As DataColumn
        
        Private columnqCommAssetClass As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The base constructor runs before the table name and columns are set, so the table
            ' starts with no schema.
            MyBase.New
            ' The table name is fixed here. XML serialization and the dataset's table lookup by
            ' name both depend on it.
            Me.TableName = "aaDORDAVIOSecurityCalsavo"
            ' BeginInit and EndInit bracket the schema setup, so the table is in its initializing
            ' state while InitClass adds the columns and constraints.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' This constructor copies only table-level settings from an existing table. Columns
            ' and rows are not copied, and the column fields stay unset here.
            MyBase.New
            Me.TableName = table.TableName
            ' The comparison reads table.DataSet, so the source table is expected to belong to a
            ' dataset. CaseSensitive is copied only when it differs from the dataset's setting, so
            ' in the usual case the new table keeps inheriting it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names. For example, a table whose locale name differs
            ' from its dataset's gets its own locale, while one that matches keeps following the
            ' dataset.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when the table overrides its dataset's namespace,
            ' mirroring the two checks above.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars must run after it so the fields are bound to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                ' Returns the bound field unchanged, so it is Nothing if read before the columns
                ' have been bound.
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEqtLinkColumn() As DataColumn
            Get
                ' The same rule applies to every Column property below: each returns its field
                ' directly, with no lookup at call time.
                Return Me.columnqEqtLink
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBndLinkColumn() As DataColumn
            Get
                Return Me.columnqBndLink
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshLinkColumn() As DataColumn
            Get
                Return Me.columnqCshLink
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerLinkColumn() As DataColumn
            Get
                Return Me.columnqDerLink
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISINCodeColumn() As DataColumn
            Get
                Return Me.columnISINCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As DataColumn
            Get
                Return Me.columnqAssetClass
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
        Public ReadOnly Property StockNameColumn() As DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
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
        Public ReadOnly Property IssuedSizeColumn() As DataColumn
            Get
                Return Me.columnIssuedSize
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIssuerCodeColumn() As DataColumn
            Get
                Return Me.columnqIssuerCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qKLSESectorColumn() As DataColumn
            Get
                Return Me.columnqKLSESector
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As DataColumn
            Get
                Return Me.columnqIntSector
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As DataColumn
            Get
                Return Me.columnInactive
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCycleColumn() As DataColumn
            Get
                Return Me.columnStockCycle
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LowCostMVColumn() As DataColumn
            Get
                Return Me.columnLowCostMV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ListedFlagColumn() As DataColumn
            Get
                Return Me.columnListedFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IslamicFlagColumn() As DataColumn
            Get
                Return Me.columnIslamicFlag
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
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebatableFlagColumn() As DataColumn
            Get
                Return Me.columnRebatableFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebateFeeRateColumn() As DataColumn
            Get
                Return Me.columnRebateFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDSourceColumn() As DataColumn
            Get
                Return Me.columnIDSource
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValMethodColumn() As DataColumn
            Get
                Return Me.columnValMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFLinkColumn() As DataColumn
            Get
                Return Me.columnqUTFLink
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCommAssetClassColumn() As DataColumn
            Get
                Return Me.columnqCommAssetClass
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides this property from designer property grids; it has no effect on
        ''' code that reads it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The count comes from Rows and includes rows marked Deleted that have not yet
                ' been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSecurityCalsavoRow
            Get
                ' The indexer casts the row to the typed class, which always succeeds because
                ' NewRowFromBuilder builds every row. An index outside 0 to Count minus 1 fails in
                ' the underlying Rows collection.
                Return CType(Me.Rows(index),aaDORDAVIOSecurityCalsavoRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
