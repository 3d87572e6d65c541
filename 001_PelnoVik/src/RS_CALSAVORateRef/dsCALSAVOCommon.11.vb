' Holds two typed in-memory tables nested in a typed DataSet: one lists holiday dates per stock
' code along with who entered each row and when, and the other describes company records with
' codes, address parts, contact details, a logo and tax identifiers. Rows are created with NewRow
' or the typed Add overload and enter the table through Rows.Add, where the column rules from
' InitClass are enforced. The overridden row-event hooks run the base handler first and then raise
' a typed event that carries the row already cast. Column fields are assigned by InitClass when a
' table is built and by InitVars after cloning or deserialization, and the typed column properties
' return those fields. GetTypedTableSchema supplies the XML schema type used when the holiday
' table is serialized, adding the DataSet's schema to the caller's set unless an identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOCommon
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOSecurityHolidayCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOSecurityHolidayCalsavoRow)
        
        ''' <summary>
        ''' Indexer that returns the row at a zero-based position, cast to the typed row. An index
        ''' outside 0 to Rows.Count - 1 makes Rows throw. The cast succeeds because
        ''' NewRowFromBuilder makes every row of this table the typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSecurityHolidayCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOSecurityHolidayCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events carry the row already cast to aaDORDAVIOSecurityHolidayCalsavoRow, so handlers
        ''' need no cast of their own.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSecurityHolidayCalsavoRowChanging As aaDORDAVIOSecurityHolidayCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base handler has run, so the row already holds its
        ''' new values when handlers see it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSecurityHolidayCalsavoRowChanged As aaDORDAVIOSecurityHolidayCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting, before the row is marked deleted, so handlers can still read
        ''' its current values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSecurityHolidayCalsavoRowDeleting As aaDORDAVIOSecurityHolidayCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row is marked deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSecurityHolidayCalsavoRowDeleted As aaDORDAVIOSecurityHolidayCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was made but not yet attached, usually from
        ''' NewaaDORDAVIOSecurityHolidayCalsavoRow. Rows.Add throws if the row already belongs to a
        ''' table or if its stock code and holiday date repeat a key already present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOSecurityHolidayCalsavoRow(ByVal row As aaDORDAVIOSecurityHolidayCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOSecurityHolidayCalsavoRow(ByVal qStockCode As String, ByVal HolidayDate As Date, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOSecurityHolidayCalsavoRow
            Dim rowaaDORDAVIOSecurityHolidayCalsavoRow As aaDORDAVIOSecurityHolidayCalsavoRow = CType(Me.NewRow,aaDORDAVIOSecurityHolidayCalsavoRow)
            ' Values are assigned by position, so this order has to match the column order set up
            ' in InitClass: qStockCode, HolidayDate, KeyInDate, KeyInBy. Reordering either list
            ' would put each value into the wrong column.
            Dim columnValuesArray() As Object = New Object() {qStockCode, HolidayDate, KeyInDate, KeyInBy}
            rowaaDORDAVIOSecurityHolidayCalsavoRow.ItemArray = columnValuesArray
            ' The unique key on qStockCode and HolidayDate is checked here. Adding the same stock
            ' code with the same holiday date twice makes the second call throw
            ' ConstraintException, and that row is not added.
            Me.Rows.Add(rowaaDORDAVIOSecurityHolidayCalsavoRow)
            Return rowaaDORDAVIOSecurityHolidayCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCodeHolidayDate(ByVal qStockCode As String, ByVal HolidayDate As Date) As aaDORDAVIOSecurityHolidayCalsavoRow
            ' Rows.Find searches on the primary key set in InitClass, so the array must list the
            ' stock code first and the date second. When no row matches, Find returns Nothing and
            ' CType passes Nothing through to the caller.
            Return CType(Me.Rows.Find(New Object() {qStockCode, HolidayDate}),aaDORDAVIOSecurityHolidayCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone creates the new table through CreateInstance and copies the schema but
            ' no rows. InitVars then points the clone's column fields at the clone's own columns
            ' rather than at this table's columns.
            Dim cln As aaDORDAVIOSecurityHolidayCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOSecurityHolidayCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base Clone and Copy produce this typed class instead of a plain DataTable,
            ' which is what makes the cast in Clone valid.
            Return New aaDORDAVIOSecurityHolidayCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnHolidayDate = MyBase.Columns("HolidayDate")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Creates the four columns in the order that the positional ItemArray in the Add
            ' overload depends on.
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnHolidayDate = New DataColumn("HolidayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHolidayDate)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes this two-column unique constraint the table's primary key,
            ' which is what Rows.Find and FindByqStockCodeHolidayDate use. A row then counts as a
            ' duplicate only when both the stock code and the holiday date match an existing row.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode, Me.columnHolidayDate}, true))
            ' All four columns reject DBNull, so a row can be added only after every column has a
            ' value.
            Me.columnqStockCode.AllowDBNull = false
            ' A string longer than 50 characters is rejected with an exception when it is assigned
            ' to qStockCode. The same limit applies to KeyInBy.
            Me.columnqStockCode.MaxLength = 50
            Me.columnHolidayDate.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOSecurityHolidayCalsavoRow() As aaDORDAVIOSecurityHolidayCalsavoRow
            ' Returns a detached row that has this table's schema. It is not part of Rows until it
            ' is passed to AddaaDORDAVIOSecurityHolidayCalsavoRow or Rows.Add.
            Return CType(Me.NewRow,aaDORDAVIOSecurityHolidayCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the table makes comes through here, which is why every cast of a row to
            ' aaDORDAVIOSecurityHolidayCalsavoRow in this class holds.
            Return New aaDORDAVIOSecurityHolidayCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type this table uses, for example when it builds
            ' arrays of rows.
            Return GetType(aaDORDAVIOSecurityHolidayCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first so that untyped RowChanged subscribers are notified. The
            ' typed event is then raised only when its backing delegate, the hidden field VB names
            ' with the Event suffix, has at least one handler, which avoids building event
            ' arguments that nobody reads.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOSecurityHolidayCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOSecurityHolidayCalsavoRowChanged(Me, New aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityHolidayCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, but it runs before the change is applied, so handlers
            ' see the row's values from before the edit.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOSecurityHolidayCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOSecurityHolidayCalsavoRowChanging(Me, New aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityHolidayCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Follows the base-then-typed order of the other hooks. By this point the row is in
            ' the deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOSecurityHolidayCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOSecurityHolidayCalsavoRowDeleted(Me, New aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityHolidayCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires before the deletion, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOSecurityHolidayCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOSecurityHolidayCalsavoRowDeleting(Me, New aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityHolidayCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOSecurityHolidayCalsavoRow(ByVal row As aaDORDAVIOSecurityHolidayCalsavoRow)
            ' Rows.Remove takes the row out of the collection instead of only marking it deleted,
            ' so no pending deletion remains for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maximum number of occurrences of the schema
            ' wildcard. The minimum of zero lets the schema part be absent.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard gets a minimum of one and keeps the default maximum, so
            ' exactly one diffgram element is expected after any schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOSecurityHolidayCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's schema is what must be present in xs for the type above to resolve.
            ' The code below avoids adding a second, identical copy of it.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas with the same target namespace is a byte
            ' comparison needed. Otherwise the code falls straight through to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is written once to s1. Each existing schema is then
                    ' written to s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clears s2 so that bytes from the previously compared schema do not
                        ' remain in the buffer.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ cannot be identical, so they are
                        ' skipped without comparing bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together while their bytes match. The loop
                            ' stops at the end of s1 or at the first byte that differs, leaving
                            ' s1.Position short of s1.Length in that case.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means every byte matched. The type is returned
                            ' without adding dsSchema, and the Finally block still closes both
                            ' streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit from the Try, including the early Return, so both memory
                    ' streams are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or when none of its schemas matched
            ' byte for byte. In the second case, xs ends up holding both the existing schemas and
            ' this one under the same namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOCompanyCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOCompanyCalsavoRow)
        
        ''' <summary>
        ''' Each field holds one DataColumn of this table so that the typed Column properties below
        ''' can return it without a name lookup.
        ''' </summary>
        Private columnqCompanyID As DataColumn
        
        Private columnCompanyCode As DataColumn
        
        Private columnCompanyName As DataColumn
        
        Private columnRegisterRef As DataColumn
        
        Private columnBizType As DataColumn
        
        Private columnAddress As DataColumn
        
        Private columnAddress1 As DataColumn
        
        Private columnAddress2 As DataColumn
        
        Private columnqCityID As DataColumn
        
        Private columnPostCode As DataColumn
        
        Private columnqStateID As DataColumn
        
        Private columnStateCode As DataColumn
        
        Private columnqCountryID As DataColumn
        
        Private columnCountryCode As DataColumn
        
        Private columnTel As DataColumn
        
        Private columnFax As DataColumn
        
        Private columnEmail As DataColumn
        
        Private columnWebsite As DataColumn
        
        Private columnCompanyLogo As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        ''' <summary>
        ''' LogoPath is held separately from CompanyLogo, so a company row has both a logo column
        ''' and a logo path column.
        ''' </summary>
        Private columnLogoPath As DataColumn
        
        ''' <summary>
        ''' TIN, RegistrationNo, SSTNo, MSICCode, ClassficationCode and TaxType are the tax and
        ''' registration columns of a company row. Their names are used exactly as spelled, because
        ''' the tables look columns up by name.
        ''' </summary>
        Private columnTIN As DataColumn
        
        Private columnRegistrationNo As DataColumn
        
        Private columnSSTNo As DataColumn
        
        Private columnMSICCode As DataColumn
        
        Private columnClassficationCode As DataColumn
        
        Private columnTaxType As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Sets the table name and then runs InitClass between BeginInit and EndInit, so the
            ' columns and constraints are set up as one initialization before the table is used.
            MyBase.New
            Me.TableName = "aaDORDAVIOCompanyCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two cultures that give the same name
            ' count as equal and Locale is not copied.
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
            ' The base constructor restores the table from the serialized data. InitVars runs
            ' after it because the restored columns exist only once MyBase.New has returned.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns its cached field, which is the same DataColumn object held
        ''' by Columns and not a copy, so changes to its settings affect the table itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCompanyIDColumn() As DataColumn
            Get
                Return Me.columnqCompanyID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyCodeColumn() As DataColumn
            Get
                Return Me.columnCompanyCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyNameColumn() As DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegisterRefColumn() As DataColumn
            Get
                Return Me.columnRegisterRef
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BizTypeColumn() As DataColumn
            Get
                Return Me.columnBizType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Address1Column() As DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Address2Column() As DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property
        
        ''' <summary>
        ''' qCityID, qStateID and qCountryID sit next to StateCode and CountryCode, so a company row
        ''' carries both an ID column and a code column for its state and its country.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCityIDColumn() As DataColumn
            Get
                Return Me.columnqCityID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PostCodeColumn() As DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStateIDColumn() As DataColumn
            Get
                Return Me.columnqStateID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateCodeColumn() As DataColumn
            Get
                Return Me.columnStateCode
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
        Public ReadOnly Property CountryCodeColumn() As DataColumn
            Get
                Return Me.columnCountryCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TelColumn() As DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WebsiteColumn() As DataColumn
            Get
                Return Me.columnWebsite
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyLogoColumn() As DataColumn
            Get
                Return Me.columnCompanyLogo
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInDate and KeyInBy have the same names as the holiday table's columns, but each table
        ''' creates and owns its own DataColumn objects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns this table's own KeyInBy column, so rules set on it, such as MaxLength or
        ''' AllowDBNull, apply only to company rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
