' Defines part of the typed DataSet DsProAgyBo: a schema provider for the spGetAgentListing table
' and a strongly typed _AgentLendingHst table with twelve non-null columns and a primary key on
' CloseDate, qLicenseAgent, qAssetClass and qCurrencyCode. A new _AgentLendingHst table builds its
' columns and key inside InitClass. The serialization constructor and Clone instead rebind the
' cached column fields to existing columns through InitVars. Every row is created through
' NewRowFromBuilder as _AgentLendingHstRow, and base row notifications are re-raised as typed
' events carrying that row. GetTypedTableSchema adds the dataset's schema to a schema set unless a
' byte-identical copy with the same target namespace is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetAgentListingDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetAgentListingRow)
        
        ''' <summary>
        ''' Describes the table as a complex type whose content is a sequence of two wildcards: any
        ''' number of elements from the XML Schema namespace, then exactly one from the diffgram
        ''' namespace. Two fixed attributes record the dataset namespace and the table type name.
        ''' Every path returns the same type object. The only side effect is the possible addition
        ''' of the dataset's schema to xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DsProAgyBo is created only to read its Namespace and its serializable
            ' schema. It is not returned or stored.
            Dim ds As DsProAgyBo = New DsProAgyBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how this object model expresses "zero
            ' or more". Lax processing validates such elements only when a declaration for them is
            ' available.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' MinOccurs 1 with MaxOccurs left at its default of 1 makes this wildcard match
            ' exactly one element, placed after the schema elements because of the order in which
            ' both were added to the sequence.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue means any instance carrying this attribute must use exactly the dataset's
            ' Namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spGetAgentListingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema set may already hold a schema for this target namespace. In that case
            ' each candidate is compared byte for byte with the dataset schema, so that an
            ' identical copy is not added twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 receives the dataset schema once. s2 is reused as scratch space for each
                ' candidate in turn.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 discards the previous candidate's bytes, so its Length
                        ' reflects only the current candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first as a cheap filter. Streams of different
                        ' length cannot match, so the byte loop is skipped for them.
                        If (s1.Length = s2.Length) Then
                            ' Both Write calls left their stream positioned at the end, so both
                            ' are rewound before comparing.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The condition does all the work and the body is empty. Each pass
                            ' reads one byte from each stream and advances both in step, stopping
                            ' at the first mismatch or at the end of s1. For example, with two
                            ' 200-byte streams differing at byte 3, the loop stops with
                            ' s1.Position at 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equal to Length means every byte matched. The type is then
                            ' returned without adding the schema; the Finally block still closes
                            ' both streams on this early return.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit: normal completion, the early match return, and
                    ' exceptions from Write or the enumerator.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from xs or no candidate matched byte for byte.
            ' In the second case a second schema with the same target namespace is added alongside
            ' the differing one.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _AgentLendingHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AgentLendingHstRow)
        
        ''' <summary>
        ''' Each column field caches a DataColumn of this table. InitClass sets the fields on
        ''' construction; InitVars resets them after deserialization or Clone. The column accessor
        ''' properties return these fields.
        ''' </summary>
        Private columnCloseDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Second of the four primary key columns, limited to 15 characters by InitClass.
        ''' </summary>
        Private columnqLicenseAgent As Global.System.Data.DataColumn
        
        Private columnqAssetClass As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnqCommAssetClass As Global.System.Data.DataColumn
        
        Private columnqSubAgentCode As Global.System.Data.DataColumn
        
        Private columnSubAgentSales As Global.System.Data.DataColumn
        
        Private columnSubAgentSalesComm As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LendingRate is held as Double, while the sales and commission amounts beside it are
        ''' Decimal.
        ''' </summary>
        Private columnLendingRate As Global.System.Data.DataColumn
        
        Private columnLendingComm As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before initialization. BeginInit and EndInit bracket InitClass, so
            ' columns, the key constraint and column limits are all in place before the table is
            ' used.
            MyBase.New
            Me.TableName = "_AgentLendingHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies only table-level settings from another table; no columns are added here.
            ' table.DataSet is read directly, so the source table must belong to a DataSet.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' dataset's value. Otherwise they are left to come from whichever dataset this table
            ' joins. Locales are compared by their culture-name string.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
            ' The base constructor restores columns and rows from the serialized data. InitVars
            ' must follow, or every column accessor would return Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseDateColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached column, which is Nothing until InitClass or InitVars has run.
                Return Me.columnCloseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qLicenseAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqLicenseAgent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCommAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCommAssetClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSubAgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqSubAgentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubAgentSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubAgentSalesCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentSalesComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LendingRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLendingRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LendingCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLendingComm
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
                ' Counts the Rows collection, which still includes rows marked Deleted until their
                ' changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentLendingHstRow
            Get
                ' The cast succeeds because NewRowFromBuilder creates every row of this table as
                ' _AgentLendingHstRow. An out-of-range index fails in the underlying Rows
                ' collection.
                Return CType(Me.Rows(index),_AgentLendingHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow* overrides below, and only when at least
        ''' one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentLendingHstRowChanging As _AgentLendingHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentLendingHstRowChanged As _AgentLendingHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentLendingHstRowDeleting As _AgentLendingHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentLendingHstRowDeleted As _AgentLendingHstRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_AgentLendingHstRow(ByVal row As _AgentLendingHstRow)
            ' The row must come from this table's NewRow or New_AgentLendingHstRow; a row owned by
            ' another table is rejected. Adding it runs the null, length and primary key checks
            ' set up in InitClass.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_AgentLendingHstRow(ByVal CloseDate As Date, ByVal qLicenseAgent As String, ByVal qAssetClass As String, ByVal qCurrencyCode As String, ByVal qCommAssetClass As String, ByVal qSubAgentCode As String, ByVal SubAgentSales As Decimal, ByVal SubAgentSalesComm As Decimal, ByVal LendingRate As Double, ByVal LendingComm As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentLendingHstRow
            Dim row__AgentLendingHstRow As _AgentLendingHstRow = CType(Me.NewRow,_AgentLendingHstRow)
            ' ItemArray assigns by position, so this array must follow the column order of
            ' InitClass: CloseDate first, KeyInDate last. For example, a qCurrencyCode of four
            ' characters breaks its MaxLength of 3 and is rejected. A second row repeating an
            ' existing CloseDate, qLicenseAgent, qAssetClass and qCurrencyCode is refused by
            ' Constraint1 when it is added.
            Dim columnValuesArray() As Object = New Object() {CloseDate, qLicenseAgent, qAssetClass, qCurrencyCode, qCommAssetClass, qSubAgentCode, SubAgentSales, SubAgentSalesComm, LendingRate, LendingComm, KeyInBy, KeyInDate}
            row__AgentLendingHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(row__AgentLendingHstRow)
            Return row__AgentLendingHstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByCloseDateqLicenseAgentqAssetClassqCurrencyCode(ByVal CloseDate As Date, ByVal qLicenseAgent As String, ByVal qAssetClass As String, ByVal qCurrencyCode As String) As _AgentLendingHstRow
            ' Rows.Find searches the primary key created by Constraint1, so the values must be
            ' given in key order: CloseDate, qLicenseAgent, qAssetClass, qCurrencyCode. It returns
            ' Nothing when no row has that combination.
            Return CType(Me.Rows.Find(New Object() {CloseDate, qLicenseAgent, qAssetClass, qCurrencyCode}),_AgentLendingHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds its copy through CreateInstance, so the cast to this type
            ' holds. InitVars then rebinds the clone's column fields by name to its own columns
            ' rather than the source's.
            Dim cln As _AgentLendingHstDataTable = CType(MyBase.Clone,_AgentLendingHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone produce this typed table instead of a plain
            ' DataTable.
            Return New _AgentLendingHstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is looked up by column name. A name missing from Columns yields Nothing,
            ' so these names must stay identical to the ones used in InitClass.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes the ItemArray positions that
            ' Add_AgentLendingHstRow relies on.
            Me.columnCloseDate = New Global.System.Data.DataColumn("CloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseDate)
            Me.columnqLicenseAgent = New Global.System.Data.DataColumn("qLicenseAgent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqLicenseAgent)
            Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnqCommAssetClass = New Global.System.Data.DataColumn("qCommAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCommAssetClass)
            Me.columnqSubAgentCode = New Global.System.Data.DataColumn("qSubAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSubAgentCode)
            Me.columnSubAgentSales = New Global.System.Data.DataColumn("SubAgentSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgentSales)
            Me.columnSubAgentSalesComm = New Global.System.Data.DataColumn("SubAgentSalesComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgentSalesComm)
            Me.columnLendingRate = New Global.System.Data.DataColumn("LendingRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLendingRate)
            Me.columnLendingComm = New Global.System.Data.DataColumn("LendingComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLendingComm)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' Passing true makes Constraint1 the table's primary key. The four columns together
            ' must be unique, and FindByCloseDateqLicenseAgentqAssetClassqCurrencyCode can search
            ' them.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCloseDate, Me.columnqLicenseAgent, Me.columnqAssetClass, Me.columnqCurrencyCode}, true))
            ' Every column is marked non-null. A row from New_AgentLendingHstRow must therefore
            ' have all twelve fields set before it is added, or the add is rejected.
            Me.columnCloseDate.AllowDBNull = false
            Me.columnqLicenseAgent.AllowDBNull = false
            ' Length limits, counted in characters: qLicenseAgent and qSubAgentCode 15,
            ' qAssetClass and qCommAssetClass 10, qCurrencyCode 3, KeyInBy 50. Longer strings are
            ' refused when assigned.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_AgentLendingHstRow() As _AgentLendingHstRow
            ' Returns a detached row with this table's columns. It is not part of Rows until
            ' passed to Add_AgentLendingHstRow.
            Return CType(Me.NewRow,_AgentLendingHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base NewRow. This is the single point that makes every row of this
            ' table the typed row class.
            Return New _AgentLendingHstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class it holds, for example when it allocates arrays
            ' of rows.
            Return GetType(_AgentLendingHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, then the typed event. The typed event wraps the same
            ' row and action, so both sets of subscribers see the identical change.
            MyBase.OnRowChanged(e)
            If (Not (Me._AgentLendingHstRowChangedEvent) Is Nothing) Then
                RaiseEvent _AgentLendingHstRowChanged(Me, New _AgentLendingHstRowChangeEvent(CType(e.Row,_AgentLendingHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the change is applied, with the row cast to its typed class.
            MyBase.OnRowChanging(e)
            If (Not (Me._AgentLendingHstRowChangingEvent) Is Nothing) Then
                RaiseEvent _AgentLendingHstRowChanging(Me, New _AgentLendingHstRowChangeEvent(CType(e.Row,_AgentLendingHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires after a row has been marked Deleted, so current-version values can no longer
            ' be read from it.
            MyBase.OnRowDeleted(e)
            If (Not (Me._AgentLendingHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent _AgentLendingHstRowDeleted(Me, New _AgentLendingHstRowChangeEvent(CType(e.Row,_AgentLendingHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the row is marked Deleted, while its current values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me._AgentLendingHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent _AgentLendingHstRowDeleting(Me, New _AgentLendingHstRowChangeEvent(CType(e.Row,_AgentLendingHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_AgentLendingHstRow(ByVal row As _AgentLendingHstRow)
            ' Rows.Remove takes the row out of the collection rather than marking it Deleted. A
            ' later data adapter update therefore sees no delete for it.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
