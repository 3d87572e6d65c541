' Holds part of a typed DataSet: event and schema members of an email-setting table, and a
' complete typed table of report-wizard rows keyed by a string qRepID. In that table, InitClass
' creates the columns and constraints when the table is constructed. InitVars finds the columns
' again by name after cloning or deserialization, so the typed column properties point at the
' columns the table really holds. Row change and delete notifications from DataTable are raised
' again as typed events that carry the typed row. GetTypedTableSchema describes a table as an XML
' schema type and adds the data set's schema to a schema set unless a byte-identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOGeneral
    Inherits DataSet
    
    Partial Public Class _EmailSettingDataTable
        Inherits TypedTableBase(Of _EmailSettingRow)
        
        ''' <summary>
        ''' Base handlers run first, then the typed event is raised. The cast throws
        ''' InvalidCastException if the changed row is not an _EmailSettingRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _EmailSettingRowChanged(Me, New _EmailSettingRowChangeEvent(CType(e.Row,_EmailSettingRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before the proposed change is applied, so typed handlers see the row and e.Action
        ''' first. An exception from a handler propagates to the code that started the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _EmailSettingRowChanging(Me, New _EmailSettingRowChangeEvent(CType(e.Row,_EmailSettingRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs after deletion, when the row is in the Deleted state. Handlers that read current
        ''' column values from e.Row get DeletedRowInaccessibleException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _EmailSettingRowDeleted(Me, New _EmailSettingRowChangeEvent(CType(e.Row,_EmailSettingRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before the delete takes effect, so handlers can still read the row's values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _EmailSettingRowDeleting(Me, New _EmailSettingRowChangeEvent(CType(e.Row,_EmailSettingRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted. No pending delete is
        ''' left for a later update to send.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_EmailSettingRow(ByVal row As _EmailSettingRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type for this table: a sequence of two xs:any wildcards, plus two
        ''' fixed attributes that record the data set namespace and the table type name. The
        ''' optional, unbounded wildcard takes an inline XML Schema, and the required one takes a
        ''' diffgram.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            ' A fresh data set is created only to read its Namespace and its serializable schema.
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_EmailSettingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A byte comparison is needed only when the set already holds schemas for the same
            ' target namespace. Otherwise the method goes straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    ' The data set schema is written once into s1. Each candidate is written into
                    ' s2, which SetLength(0) empties before every reuse so bytes from an earlier
                    ' candidate cannot remain.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Bytes are compared only when the lengths are equal. The inner loop stops
                        ' at the end of s1 or at the first differing byte. For example, if two
                        ' 120-byte schemas differ at index 39, both reads advance and the loop
                        ' exits with s1.Position at 40, not 120, so the next candidate is tried.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The loop reached the end, so every byte matched. The type is
                            ' returned without adding a duplicate schema to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every path, including the early Return from inside
                    ' the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in the set has the namespace or none matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIORepWizCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIORepWizCalsavoRow)
        
        ''' <summary>
        ''' Column fields are assigned in InitClass and bound again by name in InitVars. The public
        ''' *Column properties return them.
        ''' </summary>
        Private columnqRepID As DataColumn
        
        Private columnRepDesc As DataColumn
        
        Private columnArrCaption As DataColumn
        
        Private columnArrCtlType As DataColumn
        
        Private columnArrDefValue As DataColumn
        
        Private columnArrParamName As DataColumn
        
        Private columnRptPath As DataColumn
        
        Private columnSubSearchInfo As DataColumn
        
        Private columnVisible As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' InitClass builds the columns and constraints between BeginInit and EndInit, after
            ' TableName is set.
            MyBase.New
            Me.TableName = "aaDORDAVIORepWizCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies table-level settings from an untyped table but creates no columns, so the
            ' column fields stay Nothing until InitVars runs. The table must belong to a DataSet,
            ' because table.DataSet is dereferenced without a check.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' data set. Otherwise this table keeps its own values for them.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. Two different CultureInfo objects for the same
            ' name, such as "en-US", count as equal, and no copy is made.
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
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' binds the fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRepIDColumn() As DataColumn
            Get
                Return Me.columnqRepID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RepDescColumn() As DataColumn
            Get
                Return Me.columnRepDesc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArrCaptionColumn() As DataColumn
            Get
                Return Me.columnArrCaption
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArrCtlTypeColumn() As DataColumn
            Get
                Return Me.columnArrCtlType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArrDefValueColumn() As DataColumn
            Get
                Return Me.columnArrDefValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArrParamNameColumn() As DataColumn
            Get
                Return Me.columnArrParamName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RptPathColumn() As DataColumn
            Get
                Return Me.columnRptPath
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubSearchInfoColumn() As DataColumn
            Get
                Return Me.columnSubSearchInfo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VisibleColumn() As DataColumn
            Get
                Return Me.columnVisible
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
        
        ''' <summary>
        ''' Rows.Count includes rows that are marked Deleted until changes are accepted.
        ''' Browsable(false) hides the property from designer property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORepWizCalsavoRow
            Get
                ' Indexes Rows directly, so deleted-but-unaccepted rows are counted. An index
                ' outside 0 to Count-1 throws.
                Return CType(Me.Rows(index),aaDORDAVIORepWizCalsavoRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORepWizCalsavoRowChanging As aaDORDAVIORepWizCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORepWizCalsavoRowChanged As aaDORDAVIORepWizCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORepWizCalsavoRowDeleting As aaDORDAVIORepWizCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORepWizCalsavoRowDeleted As aaDORDAVIORepWizCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIORepWizCalsavoRow(ByVal row As aaDORDAVIORepWizCalsavoRow)
            ' The row must come from NewaaDORDAVIORepWizCalsavoRow on this table and not already
            ' belong to a table. A duplicate or null qRepID, or a null in any required column,
            ' makes the add throw.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIORepWizCalsavoRow(ByVal qRepID As String, ByVal RepDesc As String, ByVal ArrCaption As String, ByVal ArrCtlType As String, ByVal ArrDefValue As String, ByVal ArrParamName As String, ByVal RptPath As String, ByVal SubSearchInfo As String, ByVal Visible As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIORepWizCalsavoRow
            Dim rowaaDORDAVIORepWizCalsavoRow As aaDORDAVIORepWizCalsavoRow = CType(Me.NewRow,aaDORDAVIORepWizCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qRepID, RepDesc, ArrCaption, ArrCtlType, ArrDefValue, ArrParamName, RptPath, SubSearchInfo, Visible, KeyInDate, KeyInBy}
            rowaaDORDAVIORepWizCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIORepWizCalsavoRow)
            Return rowaaDORDAVIORepWizCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqRepID(ByVal qRepID As String) As aaDORDAVIORepWizCalsavoRow
            ' Rows.Find works only because InitClass makes qRepID the primary key. It returns
            ' Nothing when no row has the key. Whether "R1" and "r1" match depends on the table's
            ' CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qRepID}),aaDORDAVIORepWizCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' After the base clone, InitVars binds the column fields to the columns the clone
            ' holds, found by name. Without this step, the typed properties on the clone would not
            ' point at the clone's own columns.
            Dim cln As aaDORDAVIORepWizCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIORepWizCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base DataTable produce this typed class, not a plain DataTable, when it
            ' creates a copy such as in Clone.
            Return New aaDORDAVIORepWizCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The names must match those used in InitClass. A name with no matching column leaves
            ' its field Nothing, and the matching typed property then returns Nothing.
            Me.columnqRepID = MyBase.Columns("qRepID")
            Me.columnRepDesc = MyBase.Columns("RepDesc")
            Me.columnArrCaption = MyBase.Columns("ArrCaption")
            Me.columnArrCtlType = MyBase.Columns("ArrCtlType")
            Me.columnArrDefValue = MyBase.Columns("ArrDefValue")
            Me.columnArrParamName = MyBase.Columns("ArrParamName")
            Me.columnRptPath = MyBase.Columns("RptPath")
            Me.columnSubSearchInfo = MyBase.Columns("SubSearchInfo")
            Me.columnVisible = MyBase.Columns("Visible")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize to XML as a child element of the
            ' row.
            Me.columnqRepID = New DataColumn("qRepID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRepID)
            Me.columnRepDesc = New DataColumn("RepDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepDesc)
            Me.columnArrCaption = New DataColumn("ArrCaption", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrCaption)
            Me.columnArrCtlType = New DataColumn("ArrCtlType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrCtlType)
            Me.columnArrDefValue = New DataColumn("ArrDefValue", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrDefValue)
            Me.columnArrParamName = New DataColumn("ArrParamName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrParamName)
            Me.columnRptPath = New DataColumn("RptPath", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRptPath)
            Me.columnSubSearchInfo = New DataColumn("SubSearchInfo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubSearchInfo)
            Me.columnVisible = New DataColumn("Visible", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisible)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final true makes this unique constraint the table's primary key, which
            ' FindByqRepID relies on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqRepID}, true))
            Me.columnqRepID.AllowDBNull = false
            Me.columnqRepID.Unique = true
            ' qRepID and RepDesc allow at most 50 characters and KeyInBy at most 20. The text
            ' columns set to 2147483647, which is Integer.MaxValue, have no practical limit.
            Me.columnqRepID.MaxLength = 50
            Me.columnRepDesc.AllowDBNull = false
            Me.columnRepDesc.MaxLength = 50
            Me.columnArrCaption.AllowDBNull = false
            Me.columnArrCaption.MaxLength = 2147483647
            Me.columnArrCtlType.AllowDBNull = false
            Me.columnArrCtlType.MaxLength = 2147483647
            Me.columnArrDefValue.AllowDBNull = false
            Me.columnArrDefValue.MaxLength = 2147483647
            Me.columnArrParamName.AllowDBNull = false
            Me.columnArrParamName.MaxLength = 2147483647
            Me.columnRptPath.AllowDBNull = false
            Me.columnRptPath.MaxLength = 2147483647
            Me.columnSubSearchInfo.AllowDBNull = false
            Me.columnSubSearchInfo.MaxLength = 2147483647
            Me.columnVisible.AllowDBNull = false
            Me.columnVisible.MaxLength = 2147483647
            ' KeyInDate is a Date column, so it has a null rule but no MaxLength.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIORepWizCalsavoRow() As aaDORDAVIORepWizCalsavoRow
            ' The new row is detached until added with AddaaDORDAVIORepWizCalsavoRow, so column rules such
            ' as uniqueness are checked only then.
            Return CType(Me.NewRow,aaDORDAVIORepWizCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Makes NewRow and every row in Rows an aaDORDAVIORepWizCalsavoRow. The casts in Item,
            ' FindByqRepID and the event overrides depend on this.
            Return New aaDORDAVIORepWizCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(aaDORDAVIORepWizCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIORepWizCalsavoRowChanged(Me, New aaDORDAVIORepWizCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORepWizCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIORepWizCalsavoRowChanging(Me, New aaDORDAVIORepWizCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORepWizCalsavoRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
