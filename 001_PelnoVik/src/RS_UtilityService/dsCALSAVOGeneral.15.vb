' Defines typed in-memory tables that live inside the dsCALSAVOGeneral DataSet: an audit-log table
' whose integer key is numbered automatically and whose columns carry null and length rules, and a
' quotation table with typed column fields and accessors. Columns are either built from scratch by
' InitClass or, after deserialization or cloning, looked up again by name in InitVars, so the
' column fields and the table's Columns collection must always point at the same objects. Every
' row is created through NewRowFromBuilder as the typed row class, which is what lets the add,
' find, indexer and event members cast rows safely. GetTypedTableSchema supplies the XML schema
' for serialization and adds the DataSet's schema to a schema set only when no byte-identical copy
' is already there.
Namespace RS_UtilityService
    
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class aaDORDAVIOAuditLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOAuditLogRow)
        
        ''' <summary>
        ''' Builds a typed wrapper around an existing table. Name, prefix and minimum capacity are
        ''' always copied, while case sensitivity, locale and namespace are copied only when they
        ''' differ from the owning DataSet, so otherwise the table keeps following the DataSet's
        ''' values. The table must belong to a DataSet; with none, table.DataSet is Nothing and the
        ''' first comparison throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name rather than by reference, so two equal
            ' cultures held as different objects do not count as a difference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialized data; InitVars must
        ''' follow, or every column property would return Nothing because the fields were never
        ''' bound to the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property A_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatementQueryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatementQuery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatementValuesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatementValues
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property remarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnremark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IPAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIPAddress
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the same number as Rows.Count; Browsable(false) keeps it out of designer
        ''' property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOAuditLogRow
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row an aaDORDAVIOAuditLogRow.
                ' An index outside 0 to Count-1 throws.
                Return CType(Me.Rows(index),aaDORDAVIOAuditLogRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOAuditLogRow(ByVal row As aaDORDAVIOAuditLogRow)
            ' The row must come from NewaaDORDAVIOAuditLogRow on this table. A row already in a table
            ' is rejected by Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call, returning the added row. The leading Nothing
        ''' in the value array leaves A_ID to the auto-increment, so on an empty table the first
        ''' call gets -1 and the next -2. A Nothing for ActionType, StatementQuery, Category,
        ''' TableName or UserID leaves DBNull, which those non-nullable columns reject, and an
        ''' ActionType longer than 10 characters is rejected by its MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOAuditLogRow(ByVal ActionDate As Date, ByVal ActionType As String, ByVal StatementQuery As String, ByVal StatementValues As String, ByVal Category As String, ByVal TableName As String, ByVal UserID As String, ByVal remark As String, ByVal IPAddress As String) As aaDORDAVIOAuditLogRow
            Dim rowaaDORDAVIOAuditLogRow As aaDORDAVIOAuditLogRow = CType(Me.NewRow,aaDORDAVIOAuditLogRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ActionDate, ActionType, StatementQuery, StatementValues, Category, TableName, UserID, remark, IPAddress}
            rowaaDORDAVIOAuditLogRow.ItemArray = columnValuesArray
            ' The row is only validated against the unique key and null rules once it is added
            ' here; before this it is detached.
            Me.Rows.Add(rowaaDORDAVIOAuditLogRow)
            Return rowaaDORDAVIOAuditLogRow
        End Function
        
        ''' <summary>
        ''' Looks the row up through the primary key that InitClass declares on A_ID, and returns
        ''' Nothing when no row has that key. Rows added locally carry negative keys, so a search
        ''' with a positive number finds only rows that arrived with their own A_ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByA_ID(ByVal A_ID As Integer) As aaDORDAVIOAuditLogRow
            Return CType(Me.Rows.Find(New Object() {A_ID}),aaDORDAVIOAuditLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a table made by CreateInstance, and InitVars
            ' then binds the column fields to the clone's own columns, so the clone does not keep
            ' pointing at the source table's columns.
            Dim cln As aaDORDAVIOAuditLogDataTable = CType(MyBase.Clone,aaDORDAVIOAuditLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy call this to obtain the empty table they fill, so copies stay of
        ''' the typed class rather than plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOAuditLogDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnA_ID = MyBase.Columns("A_ID")
            Me.columnActionDate = MyBase.Columns("ActionDate")
            Me.columnActionType = MyBase.Columns("ActionType")
            Me.columnStatementQuery = MyBase.Columns("StatementQuery")
            Me.columnStatementValues = MyBase.Columns("StatementValues")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnTableName = MyBase.Columns("TableName")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnremark = MyBase.Columns("remark")
            Me.columnIPAddress = MyBase.Columns("IPAddress")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes the ItemArray order used by
            ' AddaaDORDAVIOAuditLogRow.
            Me.columnA_ID = New Global.System.Data.DataColumn("A_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ID)
            Me.columnActionDate = New Global.System.Data.DataColumn("ActionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionDate)
            Me.columnActionType = New Global.System.Data.DataColumn("ActionType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionType)
            Me.columnStatementQuery = New Global.System.Data.DataColumn("StatementQuery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatementQuery)
            Me.columnStatementValues = New Global.System.Data.DataColumn("StatementValues", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatementValues)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnTableName = New Global.System.Data.DataColumn("TableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableName)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnremark = New Global.System.Data.DataColumn("remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremark)
            Me.columnIPAddress = New Global.System.Data.DataColumn("IPAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPAddress)
            ' The final True argument makes this unique constraint the table's primary key, which
            ' is what Rows.Find in FindByA_ID depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnA_ID}, true))
            ' A seed and step of -1 give locally added rows the keys -1, -2, -3 and so on, which
            ' keeps them apart from any positive A_ID values already held in the table.
            Me.columnA_ID.AutoIncrement = true
            Me.columnA_ID.AutoIncrementSeed = -1
            Me.columnA_ID.AutoIncrementStep = -1
            Me.columnA_ID.AllowDBNull = false
            ' Once a row is in the table, assigning A_ID throws; the value comes only from the
            ' auto-increment or from data loaded with the row.
            Me.columnA_ID.ReadOnly = true
            Me.columnA_ID.Unique = true
            Me.columnActionDate.AllowDBNull = false
            Me.columnActionType.AllowDBNull = false
            ' Assigning an ActionType longer than 10 characters throws, as do Category or
            ' TableName over 128, UserID over 100 and IPAddress over 200.
            Me.columnActionType.MaxLength = 10
            Me.columnStatementQuery.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, so StatementQuery, StatementValues and remark have
            ' no practical length limit.
            Me.columnStatementQuery.MaxLength = 2147483647
            ' StatementValues, remark and IPAddress are the only columns left nullable; all others
            ' set AllowDBNull to false.
            Me.columnStatementValues.MaxLength = 2147483647
            Me.columnCategory.AllowDBNull = false
            Me.columnCategory.MaxLength = 128
            Me.columnTableName.AllowDBNull = false
            Me.columnTableName.MaxLength = 128
            Me.columnUserID.AllowDBNull = false
            Me.columnUserID.MaxLength = 100
            Me.columnremark.MaxLength = 2147483647
            Me.columnIPAddress.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOAuditLogRow() As aaDORDAVIOAuditLogRow
            Return CType(Me.NewRow,aaDORDAVIOAuditLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row is created through this, which is why the casts to aaDORDAVIOAuditLogRow in
            ' Item and in the row events hold.
            Return New aaDORDAVIOAuditLogRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOAuditLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOAuditLogRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAuditLogRowChanged(Me, New aaDORDAVIOAuditLogRowChangeEvent(CType(e.Row,aaDORDAVIOAuditLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOAuditLogRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAuditLogRowChanging(Me, New aaDORDAVIOAuditLogRowChangeEvent(CType(e.Row,aaDORDAVIOAuditLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOAuditLogRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAuditLogRowDeleted(Me, New aaDORDAVIOAuditLogRowChangeEvent(CType(e.Row,aaDORDAVIOAuditLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOAuditLogRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAuditLogRowDeleting(Me, New aaDORDAVIOAuditLogRowChangeEvent(CType(e.Row,aaDORDAVIOAuditLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOAuditLogRow(ByVal row As aaDORDAVIOAuditLogRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is created only to read its namespace and its serializable schema;
            ' no data passes through it.
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of schema elements,
            ' including none, while the second wildcard below must occur at least once.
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
            attribute2.FixedValue = "aaDORDAVIOAuditLogDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Adding the same schema to the set twice would produce duplicate definitions, so the
            ' code first looks for an existing copy under the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet's schema is written once into s1 and then compared against each
                    ' schema already registered under the same namespace.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate so that bytes from the previous
                        ' schema do not remain in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for any schema that cannot
                        ' match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first pair of bytes that
                            ' differ or when s1 is used up; reaching the end of s1 is taken as a
                            ' match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A matching schema is already registered, so the type is returned
                                ' without adding anything; the Finally block still closes both
                                ' streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the set had no schema for the namespace or none matched, so the
            ' DataSet's schema is registered exactly here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoDORDAVIOQuotationTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOQuotationTrnRow)
        
        ''' <summary>
        ''' Holds the quotation table's columns; each field is bound by InitClass when the table is
        ''' built and must stay the same object as the matching entry in Columns.
        ''' </summary>
        Private columnqQuotationID As Global.System.Data.DataColumn
        
        Private columnQuotationDate As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns are built, so the schema is created under
            ' the name "FoDORDAVIOQuotationTrn".
            Me.TableName = "FoDORDAVIOQuotationTrn"
            ' BeginInit and EndInit bracket column setup so that constraints and expressions are
            ' resolved only after all columns exist.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' As with the audit table, InitVars must run after the base restores the columns, or
            ' the column properties return Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qQuotationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqQuotationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuotationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuotationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
