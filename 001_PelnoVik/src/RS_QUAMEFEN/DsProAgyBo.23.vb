' Defines part of a typed DataSet with two strongly typed tables: an agent history table keyed on
' five columns, and a table of name/value pairs. The history table builds its sixteen columns and
' its unique key in InitClass. After cloning, InitVars looks those columns up again by name, so
' the column accessors keep working. Base row-change notifications are re-raised as typed events
' that carry the typed row. GetTypedTableSchema gives XML serialization a schema type and adds the
' DataSet's schema to the caller's schema set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pGetAgentMasterHstViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetAgentMasterHstViewRow)
        
        ''' <summary>
        ''' Returns the cached column field rather than looking the column up by name. It is valid
        ''' only after InitClass or InitVars has assigned it, and on a clone it points at the
        ''' clone's own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgencySharingRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgencySharingRate
            End Get
        End Property
        
        ''' <summary>
        ''' Same cached-field pattern as the other column accessors; the KeyInBy column is a
        ''' required string of at most 50 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Cached accessor for the required KeyInDate column, which holds a Date and has no length
        ''' limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Cached accessor for the required qAgentComCategory column, limited to 15 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentComCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentComCategory
            End Get
        End Property
        
        ''' <summary>
        ''' Cached accessor for the AgentName column, the longest string column here at 150
        ''' characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgentName
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the same value as Rows.Count; Browsable(false) keeps it out of designer property
        ''' grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position. Rows of this table are created through
        ''' NewRowFromBuilder, so the cast holds for them; an index outside 0 to Count-1 throws from
        ''' the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As pGetAgentMasterHstViewRow
            Get
                Return CType(Me.Rows(index),pGetAgentMasterHstViewRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Attaches a row that the caller already created with NewpGetAgentMasterHstViewRow. A row
        ''' with a five-column key that is already present throws a ConstraintException because of
        ''' Constraint1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpGetAgentMasterHstViewRow(ByVal row As pGetAgentMasterHstViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpGetAgentMasterHstViewRow(ByVal HistoryDate As Date, ByVal qCommAssetClass As String, ByVal FundCommCat As String, ByVal qAgentCode As String, ByVal qSubAgentCode As String, ByVal qLstLinkAgentCode As String, ByVal AgentRank As Integer, ByVal SubAgentRank As Integer, ByVal LstLinkAgentRank As Integer, ByVal OverrideRate As Decimal, ByVal OvrCalcBasis As String, ByVal AgencySharingRate As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal qAgentComCategory As String, ByVal AgentName As String) As pGetAgentMasterHstViewRow
            ' Starts from a detached typed row that NewRow creates with the column defaults.
            Dim rowpGetAgentMasterHstViewRow As pGetAgentMasterHstViewRow = CType(Me.NewRow,pGetAgentMasterHstViewRow)
            ' Positions must match the column order that InitClass sets up. For example,
            ' HistoryDate goes to column 0 and AgentName to column 15, so reordering the columns
            ' without reordering this array would put values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qCommAssetClass, FundCommCat, qAgentCode, qSubAgentCode, qLstLinkAgentCode, AgentRank, SubAgentRank, LstLinkAgentRank, OverrideRate, OvrCalcBasis, AgencySharingRate, KeyInBy, KeyInDate, qAgentComCategory, AgentName}
            rowpGetAgentMasterHstViewRow.ItemArray = columnValuesArray
            ' Adding enforces the primary key and the length limits, so a duplicate key or an
            ' over-long string fails here and the row is left detached.
            Me.Rows.Add(rowpGetAgentMasterHstViewRow)
            ' The returned row is already in the table with RowState Added.
            Return rowpGetAgentMasterHstViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByHistoryDateqCommAssetClassFundCommCatqAgentCodeqSubAgentCode(ByVal HistoryDate As Date, ByVal qCommAssetClass As String, ByVal FundCommCat As String, ByVal qAgentCode As String, ByVal qSubAgentCode As String) As pGetAgentMasterHstViewRow
            ' Rows.Find searches the primary key that Constraint1 set, so the key values must come
            ' in the same order: date, asset class, fund category, agent code, sub-agent code.
            ' When no row matches, the call returns Nothing.
            Return CType(Me.Rows.Find(New Object() {HistoryDate, qCommAssetClass, FundCommCat, qAgentCode, qSubAgentCode}),pGetAgentMasterHstViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies only the schema, not the rows, and creates the new table
            ' through CreateInstance, so the cast to this type succeeds.
            Dim cln As pGetAgentMasterHstViewDataTable = CType(MyBase.Clone,pGetAgentMasterHstViewDataTable)
            ' Rebinds the clone's column fields to the columns in its own Columns collection;
            ' without this, its accessors would not refer to its own columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base copy and clone operations produce this typed table instead of a plain
            ' DataTable.
            Return New pGetAgentMasterHstViewDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqCommAssetClass = MyBase.Columns("qCommAssetClass")
            Me.columnFundCommCat = MyBase.Columns("FundCommCat")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnqSubAgentCode = MyBase.Columns("qSubAgentCode")
            Me.columnqLstLinkAgentCode = MyBase.Columns("qLstLinkAgentCode")
            Me.columnAgentRank = MyBase.Columns("AgentRank")
            Me.columnSubAgentRank = MyBase.Columns("SubAgentRank")
            Me.columnLstLinkAgentRank = MyBase.Columns("LstLinkAgentRank")
            Me.columnOverrideRate = MyBase.Columns("OverrideRate")
            Me.columnOvrCalcBasis = MyBase.Columns("OvrCalcBasis")
            Me.columnAgencySharingRate = MyBase.Columns("AgencySharingRate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
            Me.columnAgentName = MyBase.Columns("AgentName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes their ItemArray positions and the
            ' parameter order of the typed Add method. Element mapping writes each value as a
            ' child XML element.
            Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqCommAssetClass = New Global.System.Data.DataColumn("qCommAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCommAssetClass)
            Me.columnFundCommCat = New Global.System.Data.DataColumn("FundCommCat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCommCat)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnqSubAgentCode = New Global.System.Data.DataColumn("qSubAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSubAgentCode)
            Me.columnqLstLinkAgentCode = New Global.System.Data.DataColumn("qLstLinkAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqLstLinkAgentCode)
            Me.columnAgentRank = New Global.System.Data.DataColumn("AgentRank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentRank)
            Me.columnSubAgentRank = New Global.System.Data.DataColumn("SubAgentRank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgentRank)
            Me.columnLstLinkAgentRank = New Global.System.Data.DataColumn("LstLinkAgentRank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLstLinkAgentRank)
            Me.columnOverrideRate = New Global.System.Data.DataColumn("OverrideRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverrideRate)
            Me.columnOvrCalcBasis = New Global.System.Data.DataColumn("OvrCalcBasis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrCalcBasis)
            Me.columnAgencySharingRate = New Global.System.Data.DataColumn("AgencySharingRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgencySharingRate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnqAgentComCategory = New Global.System.Data.DataColumn("qAgentComCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentComCategory)
            Me.columnAgentName = New Global.System.Data.DataColumn("AgentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentName)
            ' The final True makes these five columns the table's PrimaryKey, which both enforces
            ' uniqueness and enables FindBy. Two rows may share an agent and date as long as their
            ' asset class, fund category or sub-agent code differ.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHistoryDate, Me.columnqCommAssetClass, Me.columnFundCommCat, Me.columnqAgentCode, Me.columnqSubAgentCode}, true))
            ' Every column is marked non-null, so a row must have a value in all sixteen columns
            ' before it can join the table.
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqCommAssetClass.AllowDBNull = false
            Me.columnqCommAssetClass.MaxLength = 10
            Me.columnFundCommCat.AllowDBNull = false
            Me.columnFundCommCat.MaxLength = 100
            Me.columnqAgentCode.AllowDBNull = false
            ' MaxLength applies only to the string columns. For example, a 16-character agent code
            ' is rejected because the limit is 15.
            Me.columnqAgentCode.MaxLength = 15
            Me.columnqSubAgentCode.AllowDBNull = false
            Me.columnqSubAgentCode.MaxLength = 15
            Me.columnqLstLinkAgentCode.AllowDBNull = false
            Me.columnqLstLinkAgentCode.MaxLength = 15
            Me.columnAgentRank.AllowDBNull = false
            Me.columnSubAgentRank.AllowDBNull = false
            Me.columnLstLinkAgentRank.AllowDBNull = false
            Me.columnOverrideRate.AllowDBNull = false
            Me.columnOvrCalcBasis.AllowDBNull = false
            Me.columnOvrCalcBasis.MaxLength = 10
            Me.columnAgencySharingRate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnqAgentComCategory.AllowDBNull = false
            Me.columnqAgentComCategory.MaxLength = 15
            Me.columnAgentName.AllowDBNull = false
            Me.columnAgentName.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpGetAgentMasterHstViewRow() As pGetAgentMasterHstViewRow
            Return CType(Me.NewRow,pGetAgentMasterHstViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this method, which is how every row of the table becomes a
            ' pGetAgentMasterHstViewRow.
            Return New pGetAgentMasterHstViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type to use when it builds typed row arrays.
            Return GetType(pGetAgentMasterHstViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, and the typed event follows them.
            MyBase.OnRowChanged(e)
            ' The event's backing field is Nothing while nothing subscribes, so the typed event
            ' argument is built only when someone is listening.
            If (Not (Me.pGetAgentMasterHstViewRowChangedEvent) Is Nothing) Then
                RaiseEvent pGetAgentMasterHstViewRowChanged(Me, New pGetAgentMasterHstViewRowChangeEvent(CType(e.Row,pGetAgentMasterHstViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the notification before a change; the typed argument carries the
            ' cast row and the DataRowAction.
            MyBase.OnRowChanging(e)
            If (Not (Me.pGetAgentMasterHstViewRowChangingEvent) Is Nothing) Then
                RaiseEvent pGetAgentMasterHstViewRowChanging(Me, New pGetAgentMasterHstViewRowChangeEvent(CType(e.Row,pGetAgentMasterHstViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for rows already deleted; at this point the row's values can only be
            ' read through versions other than Current.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pGetAgentMasterHstViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent pGetAgentMasterHstViewRowDeleted(Me, New pGetAgentMasterHstViewRowChangeEvent(CType(e.Row,pGetAgentMasterHstViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the notification raised just before a row is deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pGetAgentMasterHstViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent pGetAgentMasterHstViewRowDeleting(Me, New pGetAgentMasterHstViewRowChangeEvent(CType(e.Row,pGetAgentMasterHstViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepGetAgentMasterHstViewRow(ByVal row As pGetAgentMasterHstViewRow)
            ' Rows.Remove detaches the row completely instead of marking it Deleted, so a later
            ' update has no pending deletion to send for it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance is created only to read its Namespace and its
            ' serializable schema.
            Dim ds As DsProAgyBo = New DsProAgyBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard accepts zero or more elements from the XML Schema namespace;
            ' Decimal.MaxValue stands for an unbounded MaxOccurs.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard requires at least one element from the DataSet diffgram
            ' namespace, which is where the row data travels.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes let a reader match the XML to this DataSet's namespace and to
            ' this table type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pGetAgentMasterHstViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema is looked for only when the set already holds one for the same target
            ' namespace; otherwise the code goes straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serializes the DataSet schema once, so that each candidate can be compared
                    ' with it byte for byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates s2 so that every candidate is written into an empty stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates of the same length can be identical; for example, a
                        ' 1200-byte candidate is skipped when s1 holds 1180 bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads the two streams in step and stops at the first differing byte
                            ' or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the type is
                            ' returned without adding a second copy of the schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams even when the early Return above is
                    ' taken.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with this namespace exists or none of them is identical, so
            ' the DataSet schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetAgentListing_TranDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetAgentListing_TranDetailsRow)
        
        ''' <summary>
        ''' Names the table and builds its schema in InitClass, which runs between BeginInit and
        ''' EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetAgentListing_TranDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the owning DataSet's setting, so an
            ' inherited value stays inherited in the new table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by name; for example, a table set to fr-FR inside an en-US
            ' DataSet keeps fr-FR.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ColNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ColValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColValue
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
        
    End Class
    
End Class
End Namespace
