' Defines typed ADO.NET tables for agent license records and agent attribute codes inside a
' DataSet. The license table holds nine required columns keyed by the pair (qAgentCode,
' LicenseType), with typed add, find, remove, clone and XML schema support. It turns the base
' DataTable row notifications into typed events. Each table keeps its columns in fields that
' InitClass fills when the schema is first built, or that InitVars fills by name when the columns
' already exist. Most members read those fields, so a field that is never set makes its column
' accessor return Nothing. With Option Strict Off, the CType casts and late-bound calls are
' checked only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits DataSet
    
    Partial Public Class _AgentLicenseInfoCalsavoDataTable
        Inherits TypedTableBase(Of _AgentLicenseInfoCalsavoRow)
        
        ''' <summary>
        ''' Indexes into Rows. An index outside 0 to Count-1 throws from the underlying collection.
        ''' The cast succeeds because every row of this table is created as the typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentLicenseInfoCalsavoRow
            Get
                Return CType(Me.Rows(index),_AgentLicenseInfoCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row must come from this table's NewRow. Adding it checks the table constraints, so a
        ''' duplicate (qAgentCode, LicenseType) pair throws a ConstraintException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_AgentLicenseInfoCalsavoRow(ByVal row As _AgentLicenseInfoCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds the row from values in column order and adds it in one call. All nine values are
        ''' needed because no column accepts DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_AgentLicenseInfoCalsavoRow(ByVal qAgentCode As String, ByVal LicenseType As String, ByVal LicenseNo As String, ByVal EffectiveDate As Date, ByVal SuspendedDate As Date, ByVal RenewalDate As Date, ByVal TerminationDate As Date, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentLicenseInfoCalsavoRow
            Dim row As _AgentLicenseInfoCalsavoRow = CType(Me.NewRow,_AgentLicenseInfoCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qAgentCode, LicenseType, LicenseNo, EffectiveDate, SuspendedDate, RenewalDate, TerminationDate, KeyInBy, KeyInDate}
            ' The ItemArray order must match the column order set in InitClass: position 0 is
            ' qAgentCode and position 8 is KeyInDate. Assigning a string longer than its column's
            ' MaxLength, such as a 16-character agent code, throws before the row is added.
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        ''' <summary>
        ''' Rows.Find relies on the primary key declared in InitClass, and the key values must be
        ''' given in that order: agent code, then license type. It returns Nothing when no row
        ''' matches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqAgentCodeLicenseType(ByVal qAgentCode As String, ByVal LicenseType As String) As _AgentLicenseInfoCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qAgentCode, LicenseType}),_AgentLicenseInfoCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance built by CreateInstance.
            ' InitVars then points the typed column fields at the copy's own columns, found by
            ' name.
            Dim cln As _AgentLicenseInfoCalsavoDataTable = CType(MyBase.Clone,_AgentLicenseInfoCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Base copy operations call this so that a copy is again of this typed class, not a
            ' plain DataTable.
            Return New _AgentLicenseInfoCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. Each name here must equal the one used in InitClass,
            ' otherwise the field is left as Nothing and its accessor returns Nothing.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which the columns are added sets their ordinal positions, which the
            ' value-based Add relies on.
            Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnLicenseType = New DataColumn("LicenseType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseType)
            Me.columnLicenseNo = New DataColumn("LicenseNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseNo)
            Me.columnEffectiveDate = New DataColumn("EffectiveDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveDate)
            Me.columnSuspendedDate = New DataColumn("SuspendedDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuspendedDate)
            Me.columnRenewalDate = New DataColumn("RenewalDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenewalDate)
            Me.columnTerminationDate = New DataColumn("TerminationDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminationDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' Passing True makes the pair the primary key, which enables
            ' FindByqAgentCodeLicenseType and rejects duplicates. For example, agent "A1" may hold
            ' one "Life" row and one "General" row, but not two "Life" rows. Whether key strings
            ' match by case depends on the table's CaseSensitive setting.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentCode, Me.columnLicenseType}, true))
            ' Every column is non-nullable, including SuspendedDate, RenewalDate and
            ' TerminationDate, so a date must always be given for them. The string columns also
            ' get length limits: 15 characters for the agent code and 50 for the others.
            Me.columnqAgentCode.AllowDBNull = false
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_AgentLicenseInfoCalsavoRow() As _AgentLicenseInfoCalsavoRow
            ' The new row is detached and not part of Rows until it is added. Its required fields
            ' should be filled before adding it.
            Return CType(Me.NewRow,_AgentLicenseInfoCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this, which is why every row of this table is the typed row class that
            ' the casts elsewhere expect.
            Return New _AgentLicenseInfoCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type to use when it creates typed row arrays.
            Return GetType(_AgentLicenseInfoCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The cast holds because NewRowFromBuilder only ever creates _AgentLicenseInfoCalsavoRow
            ' objects for this table.
            RaiseEvent _AgentLicenseInfoCalsavoRowChanged(Me, New _AgentLicenseInfoCalsavoRowChangeEvent(CType(e.Row,_AgentLicenseInfoCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is applied. An exception thrown by a handler reaches the
            ' code making the change.
            MyBase.OnRowChanging(e)
            RaiseEvent _AgentLicenseInfoCalsavoRowChanging(Me, New _AgentLicenseInfoCalsavoRowChangeEvent(CType(e.Row,_AgentLicenseInfoCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' At this point the row is in the Deleted state, so a handler that reads its current
            ' field values gets a DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            RaiseEvent _AgentLicenseInfoCalsavoRowDeleted(Me, New _AgentLicenseInfoCalsavoRowChangeEvent(CType(e.Row,_AgentLicenseInfoCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the delete takes effect, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            RaiseEvent _AgentLicenseInfoCalsavoRowDeleting(Me, New _AgentLicenseInfoCalsavoRowChangeEvent(CType(e.Row,_AgentLicenseInfoCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_AgentLicenseInfoCalsavoRow(ByVal row As _AgentLicenseInfoCalsavoRow)
            ' Rows.Remove takes the row out of the collection at once. Unlike row.Delete, it
            ' leaves no Deleted-state row for later change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Supplies the XML schema type used when this table is serialized on its own. The type
            ' gets open content plus two fixed attributes that name the dataset namespace and the
            ' table type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProAgyBo = New DsProAgyBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more XML Schema elements. The second, with
            ' MinOccurs 1 and the default MaxOccurs, requires exactly one diffgram element. Both
            ' are validated laxly.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_AgentLicenseInfoCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Adds the dataset schema to the set only once. If the target namespace is already
            ' there, each existing schema for it is written out and compared byte by byte with
            ' this one.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clears s2 so that each candidate schema is written into an empty stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be identical, so only candidates of
                        ' equal length are compared.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty on purpose. The condition reads one byte from
                            ' each stream per pass and stops at the end of s1 or at the first byte
                            ' pair that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the schema already in
                            ' the set is reused and the method returns without adding it.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit path, including the early return and
                    ' exceptions.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is not in the set or no candidate matched. An error from
            ' this Add, if any, reaches the caller.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _AgentAttributeCodeCalsavoDataTable
        Inherits TypedTableBase(Of _AgentAttributeCodeCalsavoRow)
        
        ''' <summary>
        ''' Sets the fixed table name and builds the columns. InitClass runs between BeginInit and
        ''' EndInit, so the table stays in its initialization state while the schema is created.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_AgentAttributeCodeCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only the table-level settings, not columns or rows. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from the owning dataset's, so settings that
        ''' match keep following the dataset. Locales are compared by their culture names. The table
        ''' must belong to a DataSet, because table.DataSet is read with no check for Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        ''' <summary>
        ''' The base constructor restores the table from serialized data, including its columns.
        ''' InitVars then binds the column fields to those columns by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' This accessor and the four below it return the fields set by InitClass or InitVars, and
        ''' return Nothing if neither has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgentAttributeCodeColumn() As DataColumn
            Get
                Return Me.columnAgentAttributeCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AttributeCodeTypeColumn() As DataColumn
            Get
                Return Me.columnAttributeCodeType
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
        
        ''' <summary>
        ''' Hidden from designer property grids. The value equals Rows.Count, which also counts rows
        ''' that are marked Deleted but not yet accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Throws for an index outside 0 to Count-1. The cast assumes that rows are created as the
        ''' typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentAttributeCodeCalsavoRow
            Get
                Return CType(Me.Rows(index),_AgentAttributeCodeCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers receive the typed row and the change action before a row change is applied.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentAttributeCodeCalsavoRowChanging As _AgentAttributeCodeCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
