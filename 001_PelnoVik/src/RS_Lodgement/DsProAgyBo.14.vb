' Declares the XML schema provider for the agent listing table and a strongly typed DataTable for
' agent lending history, both nested in the DsProAgyBo dataset. The schema function builds a
' complex type from two wildcard elements and two fixed attributes. It adds the dataset's own
' schema to the caller's schema set unless a byte-identical schema with the same target namespace
' is already registered there. The lending history table creates its twelve columns and a
' four-column primary key in InitClass when it is constructed. It keeps those columns in fields
' that InitVars re-binds by name after cloning or deserialization. Base DataTable row
' notifications are re-raised as typed events that carry the typed row and the change action.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class spGetAgentListingDataTable
            Inherits TypedTableBase(Of spGetAgentListingRow)
            
            ''' <summary>
            ''' Describes the table to XML serialization and returns a complex type. Its content is
            ''' any number of XML Schema elements followed by one diffgram element, and it carries
            ''' fixed namespace and tableTypeName attributes. As a side effect, it makes sure the
            ''' dataset's schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is built only to read its Namespace and its
                ' serializable schema, and it is not returned. Each call therefore pays for
                ' constructing a whole dataset.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits inline schema elements. With MinOccurs 0 and MaxOccurs
                ' at Decimal.MaxValue it is optional and unbounded, and Lax means an element is
                ' validated only when a declaration for it is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the diffgram namespace.
                ' MaxOccurs is not set, so the XmlSchemaAny default of 1 applies.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attribute values let a reader tell which dataset namespace and which typed
                ' table class the serialized content belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGetAgentListingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison work is needed only when xs already holds schemas for this target
                ' namespace. Otherwise control goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the dataset schema written once. s2 is reused to hold each
                    ' candidate schema in turn.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write discards the previous candidate's
                            ' bytes, so its Length reflects only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are a cheap precondition for equality. A candidate
                            ' with a different byte count is skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The position test runs before each read, so the loop stops
                                ' either at the end of s1 or just after the first differing byte.
                                ' For example, with 500-byte streams that differ at index 120, it
                                ' exits with s1.Position at 121.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The identical
                                ' schema is already registered, so the function returns before the
                                ' Add, which would otherwise insert a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit path, including the early Return inside the loop, so
                        ' both memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no registered schema matched byte for
                ' byte. A schema with the same namespace but different content is therefore still
                ' added next to the existing ones.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentLendingHstDataTable
            Inherits TypedTableBase(Of _AgentLendingHstRow)
            
            ''' <summary>
            ''' The column fields give typed access to the table's columns. InitClass sets them on a
            ''' new table, and InitVars sets them after cloning or deserialization. They stay
            ''' Nothing until one of those two runs.
            ''' </summary>
            Private columnCloseDate As DataColumn
            
            Private columnqLicenseAgent As DataColumn
            
            Private columnqAssetClass As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnqCommAssetClass As DataColumn
            
            Private columnqSubAgentCode As DataColumn
            
            Private columnSubAgentSales As DataColumn
            
            Private columnSubAgentSalesComm As DataColumn
            
            Private columnLendingRate As DataColumn
            
            Private columnLendingComm As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit wrap InitClass, so adding columns and the primary key
                ' constraint is treated as a single initialization of a table named
                ' "_AgentLendingHst".
                MyBase.New
                Me.TableName = "_AgentLendingHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value. Values the source inherited from its dataset are
                ' left to be inherited again.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, which gives the culture name, so two
                ' CultureInfo objects for the same culture count as equal.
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
                ' The base constructor restores columns and rows from the serialized data.
                ' InitVars then re-binds the column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' All twelve column properties return the cached fields directly and do no lookup.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseDateColumn() As DataColumn
                Get
                    Return Me.columnCloseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qLicenseAgentColumn() As DataColumn
                Get
                    Return Me.columnqLicenseAgent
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
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCommAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqCommAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSubAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqSubAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentSalesColumn() As DataColumn
                Get
                    Return Me.columnSubAgentSales
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentSalesCommColumn() As DataColumn
                Get
                    Return Me.columnSubAgentSalesComm
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LendingRateColumn() As DataColumn
                Get
                    Return Me.columnLendingRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LendingCommColumn() As DataColumn
                Get
                    Return Me.columnLendingComm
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
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This is the size of the Rows collection. Rows marked Deleted stay in that
                    ' collection until changes are accepted, so they are counted too.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentLendingHstRow
                Get
                    ' Indexes into Rows and casts the result. The cast holds because
                    ' NewRowFromBuilder creates every row as _AgentLendingHstRow, and an
                    ' out-of-range index throws from Rows.
                    Return CType(Me.Rows(index),_AgentLendingHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the On* overrides below, and only when at least
            ''' one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentLendingHstRowChanging As _AgentLendingHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentLendingHstRowChanged As _AgentLendingHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentLendingHstRowDeleting As _AgentLendingHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentLendingHstRowDeleted As _AgentLendingHstRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentLendingHstRow(ByVal row As _AgentLendingHstRow)
                ' The row must come from this table's New_AgentLendingHstRow. Adding it checks the
                ' primary key and the non-null rules set in InitClass.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentLendingHstRow(ByVal CloseDate As Date, ByVal qLicenseAgent As String, ByVal qAssetClass As String, ByVal qCurrencyCode As String, ByVal qCommAssetClass As String, ByVal qSubAgentCode As String, ByVal SubAgentSales As Decimal, ByVal SubAgentSalesComm As Decimal, ByVal LendingRate As Double, ByVal LendingComm As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentLendingHstRow
                Dim row_AgentLendingHstRow As _AgentLendingHstRow = CType(Me.NewRow,_AgentLendingHstRow)
                ' The array order must match the column order in InitClass, because ItemArray
                ' assigns by position. For example, the sixth argument lands in qSubAgentCode. A
                ' value longer than a column's MaxLength is rejected, and a repeated key throws
                ' when the row is added.
                Dim columnValuesArray() As Object = New Object() {CloseDate, qLicenseAgent, qAssetClass, qCurrencyCode, qCommAssetClass, qSubAgentCode, SubAgentSales, SubAgentSalesComm, LendingRate, LendingComm, KeyInBy, KeyInDate}
                row_AgentLendingHstRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_AgentLendingHstRow)
                Return row_AgentLendingHstRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByCloseDateqLicenseAgentqAssetClassqCurrencyCode(ByVal CloseDate As Date, ByVal qLicenseAgent As String, ByVal qAssetClass As String, ByVal qCurrencyCode As String) As _AgentLendingHstRow
                ' Searches by the primary key built in InitClass. The four values must be passed
                ' in key order: CloseDate, qLicenseAgent, qAssetClass, qCurrencyCode. Returns
                ' Nothing when no row matches.
                Return CType(Me.Rows.Find(New Object() {CloseDate, qLicenseAgent, qAssetClass, qCurrencyCode}),_AgentLendingHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone obtains its new instance through CreateInstance, so the cast to
                ' this type holds. InitVars then points the column fields at the clone's own
                ' columns instead of leaving them as set by the constructor.
                Dim cln As _AgentLendingHstDataTable = CType(MyBase.Clone,_AgentLendingHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Supplies the base class with a new instance of this typed table, so clones and
                ' copies keep the typed members.
                Return New _AgentLendingHstDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each column is looked up by name. A name absent from Columns leaves its field as
                ' Nothing, and the matching column property then returns Nothing.
                Me.columnCloseDate = MyBase.Columns("CloseDate")
                Me.columnqLicenseAgent = MyBase.Columns("qLicenseAgent")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnqCommAssetClass = MyBase.Columns("qCommAssetClass")
                Me.columnqSubAgentCode = MyBase.Columns("qSubAgentCode")
                Me.columnSubAgentSales = MyBase.Columns("SubAgentSales")
                Me.columnSubAgentSalesComm = MyBase.Columns("SubAgentSalesComm")
                Me.columnLendingRate = MyBase.Columns("LendingRate")
                Me.columnLendingComm = MyBase.Columns("LendingComm")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Add calls fixes the column ordinals that the ItemArray in
                ' Add_AgentLendingHstRow relies on.
                Me.columnCloseDate = New DataColumn("CloseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseDate)
                Me.columnqLicenseAgent = New DataColumn("qLicenseAgent", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqLicenseAgent)
                Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnqCommAssetClass = New DataColumn("qCommAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCommAssetClass)
                Me.columnqSubAgentCode = New DataColumn("qSubAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSubAgentCode)
                Me.columnSubAgentSales = New DataColumn("SubAgentSales", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSales)
                Me.columnSubAgentSalesComm = New DataColumn("SubAgentSalesComm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSalesComm)
                Me.columnLendingRate = New DataColumn("LendingRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLendingRate)
                Me.columnLendingComm = New DataColumn("LendingComm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLendingComm)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final True makes these four columns the table's primary key, which is what
                ' Rows.Find in FindByCloseDateqLicenseAgentqAssetClassqCurrencyCode searches. A
                ' row that repeats all four values is rejected.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCloseDate, Me.columnqLicenseAgent, Me.columnqAssetClass, Me.columnqCurrencyCode}, true))
                ' Every column disallows DBNull, so each value must be supplied before a row can
                ' be added.
                Me.columnCloseDate.AllowDBNull = false
                Me.columnqLicenseAgent.AllowDBNull = false
                ' MaxLength caps string columns at 15, 10, 3, 10, 15 and 50 characters. For
                ' example, a four-character qCurrencyCode exceeds its limit of 3 and is rejected.
                Me.columnqLicenseAgent.MaxLength = 15
                Me.columnqAssetClass.AllowDBNull = false
                Me.columnqAssetClass.MaxLength = 10
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnqCommAssetClass.AllowDBNull = false
                Me.columnqCommAssetClass.MaxLength = 10
                Me.columnqSubAgentCode.AllowDBNull = false
                Me.columnqSubAgentCode.MaxLength = 15
                Me.columnSubAgentSales.AllowDBNull = false
                Me.columnSubAgentSalesComm.AllowDBNull = false
                Me.columnLendingRate.AllowDBNull = false
                Me.columnLendingComm.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentLendingHstRow() As _AgentLendingHstRow
                ' Returns a detached row with this table's columns. It is not in Rows until it is
                ' passed to Add_AgentLendingHstRow.
                Return CType(Me.NewRow,_AgentLendingHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this to build each row, which is why every row in this table can be
                ' cast to _AgentLendingHstRow.
                Return New _AgentLendingHstRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class the row type, so the base class can create and validate
                ' rows of the typed class.
                Return GetType(_AgentLendingHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so base notifications fire before the typed event.
                ' The typed event then receives the row cast to _AgentLendingHstRow together with
                ' the original action.
                MyBase.OnRowChanged(e)
                If (Not (Me._AgentLendingHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent _AgentLendingHstRowChanged(Me, New _AgentLendingHstRowChangeEvent(CType(e.Row,_AgentLendingHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before a change is committed. The base handler runs first, then the typed
                ' event fires with the same row and action.
                MyBase.OnRowChanging(e)
                If (Not (Me._AgentLendingHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent _AgentLendingHstRowChanging(Me, New _AgentLendingHstRowChangeEvent(CType(e.Row,_AgentLendingHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Fires after a deletion. The row passed along is the one just marked deleted,
                ' with its original action.
                MyBase.OnRowDeleted(e)
                If (Not (Me._AgentLendingHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _AgentLendingHstRowDeleted(Me, New _AgentLendingHstRowChangeEvent(CType(e.Row,_AgentLendingHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before a deletion, following the same base-first order as the other
                ' notification overrides.
                MyBase.OnRowDeleting(e)
                If (Not (Me._AgentLendingHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _AgentLendingHstRowDeleting(Me, New _AgentLendingHstRowChangeEvent(CType(e.Row,_AgentLendingHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentLendingHstRow(ByVal row As _AgentLendingHstRow)
                ' Rows.Remove takes the row out of the collection at once rather than marking it
                ' Deleted. An adapter that applies deletions only from Deleted rows would
                ' therefore not see this removal.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
