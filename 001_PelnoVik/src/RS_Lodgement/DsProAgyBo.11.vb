' Defines strongly typed DataTables nested in the DsProAgyBo DataSet. One table holds agent
' license rows keyed on agent code plus license type; the other holds attribute code rows. Each
' table builds its columns in InitClass. After cloning or deserialization, InitVars rebinds the
' column fields by name so typed accessors point at the table's live columns. Row changes pass
' through the overridden OnRow hooks, which run the base behaviour first and then raise a typed
' event carrying the cast row. GetTypedTableSchema describes a table for XML serialization and
' adds the DataSet schema to the caller's set only when no byte-identical copy is already
' registered.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _AgentLicenseInfoCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentLicenseInfoCalsavoRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentLicenseInfoCalsavoRow
                Get
                    ' The cast always succeeds because NewRowFromBuilder makes every row of this
                    ' table a _AgentLicenseInfoCalsavoRow. An index outside 0 to Rows.Count - 1
                    ' fails inside the Rows collection before any cast happens.
                    Return CType(Me.Rows(index),_AgentLicenseInfoCalsavoRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentLicenseInfoCalsavoRow(ByVal row As _AgentLicenseInfoCalsavoRow)
                ' The row should come from New_AgentLicenseInfoCalsavoRow on this same table.
                ' Adding checks AllowDBNull and the composite key, so a row with an empty column
                ' or a repeated agent code and license type pair is rejected here.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentLicenseInfoCalsavoRow(ByVal qAgentCode As String, ByVal LicenseType As String, ByVal LicenseNo As String, ByVal EffectiveDate As Date, ByVal SuspendedDate As Date, ByVal RenewalDate As Date, ByVal TerminationDate As Date, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentLicenseInfoCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row is valid.
                Dim row_AgentLicenseInfoCalsavoRow As _AgentLicenseInfoCalsavoRow = CType(Me.NewRow,_AgentLicenseInfoCalsavoRow)
                ' Values are matched to columns by position, so this order must stay the same as
                ' the column order in InitClass. If the columns were reordered, dates and strings
                ' would land in the wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {qAgentCode, LicenseType, LicenseNo, EffectiveDate, SuspendedDate, RenewalDate, TerminationDate, KeyInBy, KeyInDate}
                ' Setting ItemArray converts each value to its column type and enforces MaxLength.
                ' For example, a qAgentCode of 16 characters is rejected because that column
                ' allows at most 15.
                row_AgentLicenseInfoCalsavoRow.ItemArray = columnValuesArray
                ' Adding the row is where the unique key is checked. Adding ("A1", "Life", ...)
                ' twice raises a constraint error on the second call, while ("A1", "Health") can
                ' sit beside ("A1", "Life").
                Me.Rows.Add(row_AgentLicenseInfoCalsavoRow)
                Return row_AgentLicenseInfoCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqAgentCodeLicenseType(ByVal qAgentCode As String, ByVal LicenseType As String) As _AgentLicenseInfoCalsavoRow
                ' Rows.Find searches the primary key set in InitClass, so the two values must be
                ' given in the key order of agent code first, then license type. When no row
                ' matches, Find returns Nothing and the cast passes Nothing through, so callers
                ' must check the result.
                Return CType(Me.Rows.Find(New Object() {qAgentCode, LicenseType}),_AgentLicenseInfoCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new instance made by CreateInstance, but
                ' it leaves that instance's typed column fields unset.
                Dim cln As _AgentLicenseInfoCalsavoDataTable = CType(MyBase.Clone,_AgentLicenseInfoCalsavoDataTable)
                ' Without this rebinding, the clone's column fields would stay Nothing, and any
                ' code using them on the clone would fail.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy call this override, which is why their results are this
                ' typed class rather than a plain DataTable.
                Return New _AgentLicenseInfoCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. If a name is missing from the table, the field
                ' becomes Nothing instead of raising an error, so a renamed column must be renamed
                ' here and in InitClass together.
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnLicenseType = MyBase.Columns("LicenseType")
                Me.columnLicenseNo = MyBase.Columns("LicenseNo")
                Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
                Me.columnSuspendedDate = MyBase.Columns("SuspendedDate")
                Me.columnRenewalDate = MyBase.Columns("RenewalDate")
                Me.columnTerminationDate = MyBase.Columns("TerminationDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the same order that Add_AgentLicenseInfoCalsavoRow uses for
                ' its values. MappingType.Element writes each column as a child element when the
                ' table is saved as XML.
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnLicenseType = New Global.System.Data.DataColumn("LicenseType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLicenseType)
                Me.columnLicenseNo = New Global.System.Data.DataColumn("LicenseNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLicenseNo)
                Me.columnEffectiveDate = New Global.System.Data.DataColumn("EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEffectiveDate)
                Me.columnSuspendedDate = New Global.System.Data.DataColumn("SuspendedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSuspendedDate)
                Me.columnRenewalDate = New Global.System.Data.DataColumn("RenewalDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRenewalDate)
                Me.columnTerminationDate = New Global.System.Data.DataColumn("TerminationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTerminationDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final True makes this composite unique constraint the table's primary key,
                ' which is what FindByqAgentCodeLicenseType searches. Keys are compared using the
                ' table's CaseSensitive setting.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqAgentCode, Me.columnLicenseType}, true))
                ' Every column of this table refuses DBNull. A row from
                ' New_AgentLicenseInfoCalsavoRow must therefore have all nine values set,
                ' including all five dates, before it can be added.
                Me.columnqAgentCode.AllowDBNull = false
                ' MaxLength applies only to string columns. These limits (15 for the agent code,
                ' 50 for the others) are checked whenever a value is assigned.
                Me.columnqAgentCode.MaxLength = 15
                Me.columnLicenseType.AllowDBNull = false
                Me.columnLicenseType.MaxLength = 50
                Me.columnLicenseNo.AllowDBNull = false
                Me.columnLicenseNo.MaxLength = 50
                Me.columnEffectiveDate.AllowDBNull = false
                Me.columnSuspendedDate.AllowDBNull = false
                Me.columnRenewalDate.AllowDBNull = false
                Me.columnTerminationDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentLicenseInfoCalsavoRow() As _AgentLicenseInfoCalsavoRow
                ' The new row carries the table's schema but stays detached. It is not in Rows,
                ' and Find will not see it, until it is passed to Add_AgentLicenseInfoCalsavoRow.
                Return CType(Me.NewRow,_AgentLicenseInfoCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow calls this factory, so every row the table creates is of the typed row
                ' class that the casts elsewhere rely on.
                Return New _AgentLicenseInfoCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it builds typed arrays of rows.
                Return GetType(_AgentLicenseInfoCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so plain RowChanged handlers run before the typed
                ' event. Checking for Nothing avoids building the event arguments when nothing is
                ' subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me._AgentLicenseInfoCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _AgentLicenseInfoCalsavoRowChanged(Me, New _AgentLicenseInfoCalsavoRowChangeEvent(CType(e.Row,_AgentLicenseInfoCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This fires before the change is committed. An exception thrown by a handler of
                ' this event propagates and stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me._AgentLicenseInfoCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _AgentLicenseInfoCalsavoRowChanging(Me, New _AgentLicenseInfoCalsavoRowChangeEvent(CType(e.Row,_AgentLicenseInfoCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' At this point the row is already in the Deleted state, so handlers cannot read
                ' its current values without using the Original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me._AgentLicenseInfoCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _AgentLicenseInfoCalsavoRowDeleted(Me, New _AgentLicenseInfoCalsavoRowChangeEvent(CType(e.Row,_AgentLicenseInfoCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This fires before the delete takes effect, while the row's current values can
                ' still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me._AgentLicenseInfoCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _AgentLicenseInfoCalsavoRowDeleting(Me, New _AgentLicenseInfoCalsavoRowChangeEvent(CType(e.Row,_AgentLicenseInfoCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentLicenseInfoCalsavoRow(ByVal row As _AgentLicenseInfoCalsavoRow)
                ' Rows.Remove drops the row entirely rather than marking it deleted. Unlike
                ' calling Delete on the row, it leaves no deleted-row record for later change
                ' tracking.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XML serialization uses for this table. It is a
                ' sequence of any content from the XML Schema namespace followed by any content
                ' from the DataSet diffgram namespace, plus two fixed attributes that name the
                ' DataSet namespace and the table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its namespace and serializable schema.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded upper limit, so the schema part may
                ' repeat any number of times, including zero.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram part must appear at least once. Lax processing validates it only
                ' where a matching schema is known.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_AgentLicenseInfoCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This schema is added to the caller's set unless an identical one is already
                ' registered under its target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once. Each candidate in the set is then
                        ' written into s2 and compared against it byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one stream be reused for each candidate. Without
                            ' this, bytes from an earlier candidate would remain and corrupt the
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so the byte loop runs
                            ' only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams together and stops either at the
                                ' end of s1 or at the first byte that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' returned without adding the schema again, so the set never holds
                                ' duplicates of this schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' return after a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when the namespace is absent or no registered schema is
                ' byte-identical, and only then is the DataSet schema added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentAttributeCodeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentAttributeCodeCalsavoRow)
            
            ''' <summary>
            ''' Each column field caches its DataColumn so accessors avoid a name lookup. The fields
            ''' are filled when columns are created and refilled by name after deserialization.
            ''' </summary>
            Private columnAgentAttributeCode As Global.System.Data.DataColumn
            
            Private columnAttributeCodeType As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built, and it is the name the table
                ' carries inside the DataSet and in its XML.
                Me.TableName = "_AgentAttributeCodeCalsavo"
                ' Column setup runs between BeginInit and EndInit, the ISupportInitialize pair
                ' that DataTable implements.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' This constructor copies table-level settings from another table. The passed
                ' table must belong to a DataSet, because each comparison below reads
                ' table.DataSet.
                Me.TableName = table.TableName
                ' A setting is copied only when the source table overrides the one on its DataSet.
                ' Settings the source table inherits are left unset here as well, so they can
                ' still be inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, using ToString, rather than as
                ' objects.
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
                ' The base constructor restores the schema and rows from the serialized data.
                ' InitVars then binds the column fields by name, because InitClass does not run on
                ' this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentAttributeCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAgentAttributeCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AttributeCodeTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAttributeCodeType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentAttributeCodeCalsavoRow
                Get
                    ' The cast relies on every row in this table being a
                    ' _AgentAttributeCodeCalsavoRow. An index outside the Rows range fails before
                    ' the cast.
                    Return CType(Me.Rows(index),_AgentAttributeCodeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Subscribers receive the affected row already typed as _AgentAttributeCodeCalsavoRow,
            ''' together with the change action, through the typed handler signature.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentAttributeCodeCalsavoRowChanging As _AgentAttributeCodeCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
