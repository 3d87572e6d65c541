' Typed ADO.NET DataSet members for a compliance data set: a table of email alert recipients keyed
' by Email and AlertType, and strongly typed row classes for the veto, veto-fund, veto-stock,
' fund-group, fund-group-assignment and stock-attribute tables. Callers never construct rows
' directly; a table's NewRow goes through NewRowFromBuilder, which returns the typed row, and each
' row's constructor caches its owning typed table so its properties can index by that table's
' DataColumn objects. The alert table builds its columns and composite primary key in InitClass
' and re-binds its column fields with InitVars after cloning. It also republishes the base
' DataTable row events as typed events, and GetTypedTableSchema describes the table for XML schema
' export while registering the data set's schema in the caller's schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOCompliance
        Inherits DataSet
        
        Partial Public Class _Limit_EmailAlertListCalsavoDataTable
            Inherits TypedTableBase(Of _Limit_EmailAlertListCalsavoRow)
            
            ''' <summary>
            ''' Adds a row that the caller has already built and filled, typically one from
            ''' New_Limit_EmailAlertListCalsavoRow. Rows.Add enforces the table's rules at this
            ''' point. A second row with the same Email and AlertType raises a constraint error, a
            ''' column left as DBNull is rejected because no column allows nulls, and a row that
            ''' already belongs to a table cannot be added again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_EmailAlertListCalsavoRow(ByVal row As _Limit_EmailAlertListCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call and returns it, so the caller gets a row
            ''' that is already attached. If Rows.Add throws, for example on a duplicate Email and
            ''' AlertType pair, the row is left detached and nothing is returned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_EmailAlertListCalsavoRow(ByVal Email As String, ByVal AlertType As String, ByVal Recipient As String, ByVal Department As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_EmailAlertListCalsavoRow
                ' NewRow calls NewRowFromBuilder below, which always creates a
                ' _Limit_EmailAlertListCalsavoRow, so this cast cannot fail.
                Dim row_Limit_EmailAlertListCalsavoRow As _Limit_EmailAlertListCalsavoRow = CType(Me.NewRow,_Limit_EmailAlertListCalsavoRow)
                ' Values are matched to columns by position, not by name, so this order must match
                ' the order in which InitClass adds the columns. For example, ("a@x", "Limit",
                ' "Ann", "Ops", d, "u1") stores "a@x" in Email at index 0 and "u1" in KeyInBy at
                ' index 5.
                Dim columnValuesArray() As Object = New Object() {Email, AlertType, Recipient, Department, KeyInDate, KeyInBy}
                ' Each value is converted to its column's type as it is stored. A string longer
                ' than the column's MaxLength, such as a 151-character Email, is rejected here,
                ' before the row reaches Rows.
                row_Limit_EmailAlertListCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_Limit_EmailAlertListCalsavoRow)
                Return row_Limit_EmailAlertListCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the composite primary key that InitClass sets up. The key values
            ''' must be passed in the key's column order, Email first and then AlertType. The result
            ''' is Nothing when no row matches, so callers must check it before use.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByEmailAlertType(ByVal Email As String, ByVal AlertType As String) As _Limit_EmailAlertListCalsavoRow
                ' Rows.Find works only because the unique constraint in InitClass is flagged as
                ' the primary key. Without that flag, this call would throw because the table has
                ' no primary key.
                Return CType(Me.Rows.Find(New Object() {Email, AlertType}),_Limit_EmailAlertListCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure but none of its rows. The base Clone obtains the new
            ''' instance through CreateInstance below, which is why the cast to the typed table
            ''' succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _Limit_EmailAlertListCalsavoDataTable = CType(MyBase.Clone,_Limit_EmailAlertListCalsavoDataTable)
                ' The clone holds its own DataColumn objects. InitVars points the clone's column
                ' fields at those columns by name, so typed row accessors on the clone read the
                ' clone's data and not the original's.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base table whenever it needs a fresh table of the same type, as in Clone
            ''' above. Returning the typed table here is what keeps copies strongly typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _Limit_EmailAlertListCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds each column field by looking it up by name in the existing Columns
            ''' collection. The names must stay identical to those used in InitClass. A name that is
            ''' not found leaves that field as Nothing, and any accessor that uses it will then
            ''' fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnEmail = MyBase.Columns("Email")
                Me.columnAlertType = MyBase.Columns("AlertType")
                Me.columnRecipient = MyBase.Columns("Recipient")
                Me.columnDepartment = MyBase.Columns("Department")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their positions.
                ' Add_Limit_EmailAlertListCalsavoRow fills ItemArray by position, so the two must stay
                ' in step.
                Me.columnEmail = New DataColumn("Email", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail)
                Me.columnAlertType = New DataColumn("AlertType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAlertType)
                Me.columnRecipient = New DataColumn("Recipient", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecipient)
                Me.columnDepartment = New DataColumn("Department", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDepartment)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this constraint the table's primary key. The pair must be
                ' unique, but the same Email may appear under several AlertTypes. For example,
                ' ("a@x", "Limit") and ("a@x", "Breach") can coexist, while a second ("a@x",
                ' "Limit") is rejected.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEmail, Me.columnAlertType}, true))
                ' Every column in this table disallows DBNull. A row therefore cannot be added
                ' until all six values are set, whether through ItemArray or through the typed
                ' properties.
                Me.columnEmail.AllowDBNull = false
                ' Together with the limits below, the string lengths are capped at 150, 50, 100,
                ' 150 and 50 characters. A longer value is rejected when it is assigned, not
                ' truncated.
                Me.columnEmail.MaxLength = 150
                Me.columnAlertType.AllowDBNull = false
                Me.columnAlertType.MaxLength = 50
                Me.columnRecipient.AllowDBNull = false
                Me.columnRecipient.MaxLength = 100
                Me.columnDepartment.AllowDBNull = false
                Me.columnDepartment.MaxLength = 150
                Me.columnKeyInDate.AllowDBNull = false
                ' KeyInDate has no MaxLength because the limit applies only to string columns. The
                ' only rule on it is that it must not be null.
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_EmailAlertListCalsavoRow() As _Limit_EmailAlertListCalsavoRow
                ' The new row is detached and not yet in Rows. It must be filled, because all
                ' columns reject DBNull, and then added with Add_Limit_EmailAlertListCalsavoRow.
                Return CType(Me.NewRow,_Limit_EmailAlertListCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this from NewRow and whenever it materializes rows, for example
            ''' while loading data. It is the single place where typed rows are created, and every
            ''' cast from DataRow to _Limit_EmailAlertListCalsavoRow in this class depends on it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _Limit_EmailAlertListCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so row arrays it creates internally
            ''' are of the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_Limit_EmailAlertListCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change has been applied. The base handler runs first, so plain
            ''' RowChanged subscribers are notified before the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The test skips building the typed event arguments when nobody has subscribed to
                ' the typed event.
                If (Not (Me._Limit_EmailAlertListCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _Limit_EmailAlertListCalsavoRowChanged(Me, New _Limit_EmailAlertListCalsavoRowChangeEvent(CType(e.Row,_Limit_EmailAlertListCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied. Typed subscribers receive the same action code as
            ''' the base event, with the row already cast to the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._Limit_EmailAlertListCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _Limit_EmailAlertListCalsavoRowChanging(Me, New _Limit_EmailAlertListCalsavoRowChangeEvent(CType(e.Row,_Limit_EmailAlertListCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after Delete has marked the row as Deleted. Handlers cannot read the row's
            ''' current values at this point, because a deleted row has none. Only its original
            ''' version is still available.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._Limit_EmailAlertListCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _Limit_EmailAlertListCalsavoRowDeleted(Me, New _Limit_EmailAlertListCalsavoRowChangeEvent(CType(e.Row,_Limit_EmailAlertListCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the row is marked Deleted, while its current values can still be read.
            ''' This is the place to inspect a row that is about to go.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._Limit_EmailAlertListCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _Limit_EmailAlertListCalsavoRowDeleting(Me, New _Limit_EmailAlertListCalsavoRowChangeEvent(CType(e.Row,_Limit_EmailAlertListCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once, without leaving it in the
            ''' Deleted state. No deletion is recorded for a later update to a data source, unlike
            ''' calling Delete on the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_EmailAlertListCalsavoRow(ByVal row As _Limit_EmailAlertListCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Produces the XML schema type that stands for this table when it appears in a
            ''' serializable schema. The type is a sequence of any XML Schema elements, followed by
            ''' a required diffgram element, and it carries fixed attributes that name the data
            ''' set's namespace and this table type. As a side effect, it registers the whole data
            ''' set's schema in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh, empty data set is created only to read its Namespace and its
                ' serializable schema. No data from any caller's data set is involved.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle represents an unbounded maxOccurs.
                ' Together with MinOccurs 0, schema elements may appear any number of times,
                ' including not at all.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates elements whose declarations are known and skips the
                ' rest, so inline schemas do not fail validation.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' With MinOccurs 1 and no MaxOccurs set, exactly one diffgram element is expected
                ' after the optional schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_Limit_EmailAlertListCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema set can hold several schemas under one target namespace. When this
                ' namespace is already present, each of those schemas is compared with the data
                ' set's own schema before anything new is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The data set's schema is serialized once into s1. Each candidate schema
                        ' is then serialized into s2 so the two can be compared as bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate. Truncating it first keeps bytes
                            ' from a longer, earlier candidate out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The byte walk below runs only when both serializations have the same
                            ' length. A candidate of any other length is passed over.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads the two streams in step while their bytes agree. The empty
                                ' loop body is intended, because the reads in the condition
                                ' advance both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. In that case the
                                ' function returns without adding the schema again, so calling it
                                ' repeatedly with the same xs does not register a second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' This block runs on every way out of the Try, including the early Return
                        ' above, so both memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched. For example, on
                ' the first call with an empty xs the schema is added here, and on a second call
                ' with the same xs the match above returns before this line.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _VetoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Holds the owning table in its typed form, so each property can index the row by that
            ''' table's column objects instead of looking the columns up by name.
            ''' </summary>
            Private table_Veto As _VetoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Me.Table is the table whose builder created the row. The cast assumes that only
                ' a _VetoDataTable builds _VetoRow instances.
                Me.table_Veto = CType(Me.Table,_VetoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ve_Veto() As String
                Get
                    ' These getters have no IsNull helpers and no Try block. A DBNull value
                    ' therefore surfaces as a plain InvalidCastException from the conversion, not
                    ' as a StrongTypingException.
                    Return CType(Me(Me.table_Veto.Ve_VetoColumn),String)
                End Get
                Set
                    ' The assignment goes through the DataRow indexer. The column's type
                    ' conversion and the table's change events apply here as with any untyped
                    ' assignment.
                    Me(Me.table_Veto.Ve_VetoColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ve_Description() As String
                Get
                    Return CType(Me(Me.table_Veto.Ve_DescriptionColumn),String)
                End Get
                Set
                    Me(Me.table_Veto.Ve_DescriptionColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ve_VetoType() As Integer
                Get
                    ' The stored value is converted to Integer. A DBNull in this column fails the
                    ' conversion in the same way as the string getters above.
                    Return CType(Me(Me.table_Veto.Ve_VetoTypeColumn),Integer)
                End Get
                Set
                    Me(Me.table_Veto.Ve_VetoTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.table_Veto.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.table_Veto.KeyInByColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Converted to Date. As with the other _VetoRow getters, there is no helper to
                    ' test for null first.
                    Return CType(Me(Me.table_Veto.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.table_Veto.KeyInDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _VetoFundRow
            Inherits DataRow
            
            ''' <summary>
            ''' Holds the owning _VetoFundDataTable so the accessors below can use its column
            ''' objects directly.
            ''' </summary>
            Private table_VetoFund As _VetoFundDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast relies on the row having been created by a _VetoFundDataTable.
                Me.table_VetoFund = CType(Me.Table,_VetoFundDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VF_FundCode() As String
                Get
                    ' The three VF_ getters do not catch conversion errors, unlike KeyInBy and
                    ' KeyInDate below. The row class offers null checks only for those two audit
                    ' columns.
                    Return CType(Me(Me.table_VetoFund.VF_FundCodeColumn),String)
                End Get
                Set
                    Me(Me.table_VetoFund.VF_FundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VF_Veto() As String
                Get
                    Return CType(Me(Me.table_VetoFund.VF_VetoColumn),String)
                End Get
                Set
                    Me(Me.table_VetoFund.VF_VetoColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VF_Value() As String
                Get
                    Return CType(Me(Me.table_VetoFund.VF_ValueColumn),String)
                End Get
                Set
                    Me(Me.table_VetoFund.VF_ValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' Reading a DBNull through CType throws InvalidCastException. The catch
                    ' rethrows it as a StrongTypingException that names the column and table and
                    ' keeps the original error as its inner exception.
                    Try 
                        Return CType(Me(Me.table_VetoFund.KeyInByColumn),String)
                    Catch e As InvalidCastException
                        ' Callers avoid this exception by checking IsKeyInByNull before reading
                        ' the property.
                        Throw New StrongTypingException("The value for column 'KeyInBy' in table '_VetoFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_VetoFund.KeyInByColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Try 
                        ' The same conversion-and-wrap pattern as KeyInBy. Date is a value type,
                        ' so DBNull has no Date equivalent to return.
                        Return CType(Me(Me.table_VetoFund.KeyInDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KeyInDate' in table '_VetoFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_VetoFund.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInByNull() As Boolean
                ' Tests the stored value for DBNull without converting it, so it never throws the
                ' way the KeyInBy getter can.
                Return Me.IsNull(Me.table_VetoFund.KeyInByColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInByNull()
                ' Clears the column by storing DBNull. Afterwards IsKeyInByNull returns True and
                ' the KeyInBy getter throws until a value is stored again.
                Me(Me.table_VetoFund.KeyInByColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInDateNull() As Boolean
                ' The guard to use before reading KeyInDate, for the same reason as IsKeyInByNull.
                Return Me.IsNull(Me.table_VetoFund.KeyInDateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInDateNull()
                ' Clears KeyInDate by storing DBNull. This is the only way to clear it through
                ' this class, because the Date property cannot be assigned Nothing as a null.
                Me(Me.table_VetoFund.KeyInDateColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _VetoStockRow
            Inherits DataRow
            
            ''' <summary>
            ''' Holds the owning _VetoStockDataTable so the accessors below can use its column
            ''' objects directly.
            ''' </summary>
            Private table_VetoStock As _VetoStockDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast relies on the row having been created by a _VetoStockDataTable.
                Me.table_VetoStock = CType(Me.Table,_VetoStockDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VS_StockCode() As String
                Get
                    ' As in _VetoFundRow, the VS_ getters do not wrap conversion errors. Only the
                    ' audit columns below have null helpers.
                    Return CType(Me(Me.table_VetoStock.VS_StockCodeColumn),String)
                End Get
                Set
                    Me(Me.table_VetoStock.VS_StockCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VS_Veto() As String
                Get
                    Return CType(Me(Me.table_VetoStock.VS_VetoColumn),String)
                End Get
                Set
                    Me(Me.table_VetoStock.VS_VetoColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VS_Value() As String
                Get
                    Return CType(Me(Me.table_VetoStock.VS_ValueColumn),String)
                End Get
                Set
                    Me(Me.table_VetoStock.VS_ValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Try 
                        ' A DBNull here becomes a StrongTypingException naming KeyInBy and
                        ' _VetoStock. Check IsKeyInByNull first to avoid it.
                        Return CType(Me(Me.table_VetoStock.KeyInByColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KeyInBy' in table '_VetoStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_VetoStock.KeyInByColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Try 
                        ' The same wrapping applies to KeyInDate. Check IsKeyInDateNull before
                        ' reading.
                        Return CType(Me(Me.table_VetoStock.KeyInDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KeyInDate' in table '_VetoStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_VetoStock.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInByNull() As Boolean
                ' Reads the stored value directly, so it is safe to call on a row whose KeyInBy
                ' has never been set.
                Return Me.IsNull(Me.table_VetoStock.KeyInByColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInByNull()
                ' After this call, IsKeyInByNull returns True and the getter throws until a new
                ' value is assigned.
                Me(Me.table_VetoStock.KeyInByColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInDateNull() As Boolean
                Return Me.IsNull(Me.table_VetoStock.KeyInDateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInDateNull()
                ' Stores DBNull in KeyInDate, which the Date property itself cannot represent.
                Me(Me.table_VetoStock.KeyInDateColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _Limit_FundGrpAssignCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Holds the owning table so the four accessors below can reach its columns without a
            ''' name lookup.
            ''' </summary>
            Private table_Limit_FundGrpAssignCalsavo As _Limit_FundGrpAssignCalsavoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast relies on the row having been created by a
                ' _Limit_FundGrpAssignCalsavoDataTable.
                Me.table_Limit_FundGrpAssignCalsavo = CType(Me.Table,_Limit_FundGrpAssignCalsavoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundGrpCode() As String
                Get
                    ' No null helpers exist for this row class. A DBNull in any column surfaces as
                    ' an InvalidCastException from the conversion.
                    Return CType(Me(Me.table_Limit_FundGrpAssignCalsavo.qFundGrpCodeColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_FundGrpAssignCalsavo.qFundGrpCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.table_Limit_FundGrpAssignCalsavo.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_FundGrpAssignCalsavo.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Converted to Date. A DBNull here fails the conversion just as the string
                    ' columns do.
                    Return CType(Me(Me.table_Limit_FundGrpAssignCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.table_Limit_FundGrpAssignCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.table_Limit_FundGrpAssignCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_FundGrpAssignCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _Limit_FundGrpCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Holds the owning table so the four accessors below can reach its columns without a
            ''' name lookup.
            ''' </summary>
            Private table_Limit_FundGrpCalsavo As _Limit_FundGrpCalsavoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast relies on the row having been created by a
                ' _Limit_FundGrpCalsavoDataTable.
                Me.table_Limit_FundGrpCalsavo = CType(Me.Table,_Limit_FundGrpCalsavoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundGrpCode() As String
                Get
                    ' As in _Limit_FundGrpAssignCalsavoRow, every getter converts directly, and
                    ' there is no IsNull check to call first.
                    Return CType(Me(Me.table_Limit_FundGrpCalsavo.qFundGrpCodeColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_FundGrpCalsavo.qFundGrpCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundGrpName() As String
                Get
                    Return CType(Me(Me.table_Limit_FundGrpCalsavo.FundGrpNameColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_FundGrpCalsavo.FundGrpNameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' The Date conversion throws on DBNull, like the string getters of this row
                    ' class.
                    Return CType(Me(Me.table_Limit_FundGrpCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.table_Limit_FundGrpCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.table_Limit_FundGrpCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_FundGrpCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class _Limit_StockAttributeRow
            Inherits DataRow
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor attaches the row to the table that built it. Only after
                ' that does Me.Table return the owning table.
                MyBase.New(rb)
                ' Caches the owning table in the same way as the other row classes, so the
                ' accessors of _Limit_StockAttributeRow can reach its columns. The cast assumes
                ' that only a _Limit_StockAttributeDataTable builds these rows.
                Me.table_Limit_StockAttribute = CType(Me.Table,_Limit_StockAttributeDataTable)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
