' Typed DataTables that hold two result sets in a DataSet, each exposing its columns through
' properties backed by column fields. pGetAgentMasterHstViewDataTable stores agent history rows
' under a five-column primary key and offers typed add, find, remove and row-event members.
' InitClass creates the columns and sets their rules. InitVars looks the same columns up again by
' name, and Clone and the serialization constructor run it so the fields point at the instance's
' own columns. GetTypedTableSchema gives XML serialization a schema type for the table and adds
' the dataset schema to the caller's schema set only when no identical copy is already there.
' sp_GetAgentListing_TranDetailsDataTable builds or copies its table settings in its constructors
' and exposes two column properties and a row count.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pGetAgentMasterHstViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetAgentMasterHstViewRow)
        
        ''' <summary>
        ''' Each column property returns the field that InitClass or InitVars last assigned, so its
        ''' value depends on one of them having run on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgencySharingRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgencySharingRate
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentComCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentComCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgentName
            End Get
        End Property
        
        ''' <summary>
        ''' Reads the live row collection on every call, so the value changes as rows are added or
        ''' removed; Browsable(false) keeps it out of designer property grids.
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
        ''' Casts the untyped row at the given position to the typed row, so any index outside 0 to
        ''' Count - 1 throws from the row collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetAgentMasterHstViewRow
            Get
                Return CType(Me.Rows(index),pGetAgentMasterHstViewRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four row events are raised from the OnRow overrides further down, each after the
        ''' base DataTable handling has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetAgentMasterHstViewRowChanging As pGetAgentMasterHstViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetAgentMasterHstViewRowChanged As pGetAgentMasterHstViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetAgentMasterHstViewRowDeleting As pGetAgentMasterHstViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetAgentMasterHstViewRowDeleted As pGetAgentMasterHstViewRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built elsewhere, for example from NewpGetAgentMasterHstViewRow, and subjects
        ''' it to the table's key, null and length rules at the moment it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpGetAgentMasterHstViewRow(ByVal row As pGetAgentMasterHstViewRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call, taking a parameter for each of the sixteen columns in
        ''' the order InitClass creates them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpGetAgentMasterHstViewRow(ByVal HistoryDate As Date, ByVal qCommAssetClass As String, ByVal FundCommCat As String, ByVal qAgentCode As String, ByVal qSubAgentCode As String, ByVal qLstLinkAgentCode As String, ByVal AgentRank As Integer, ByVal SubAgentRank As Integer, ByVal LstLinkAgentRank As Integer, ByVal OverrideRate As Decimal, ByVal OvrCalcBasis As String, ByVal AgencySharingRate As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal qAgentComCategory As String, ByVal AgentName As String) As pGetAgentMasterHstViewRow
            Dim rowpGetAgentMasterHstViewRow As pGetAgentMasterHstViewRow = CType(Me.NewRow,pGetAgentMasterHstViewRow)
            ' Array positions must match column ordinals, so HistoryDate fills column 0 and
            ' AgentName column 15; reordering either the parameters or the columns would put
            ' values into the wrong fields or fail on type conversion.
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qCommAssetClass, FundCommCat, qAgentCode, qSubAgentCode, qLstLinkAgentCode, AgentRank, SubAgentRank, LstLinkAgentRank, OverrideRate, OvrCalcBasis, AgencySharingRate, KeyInBy, KeyInDate, qAgentComCategory, AgentName}
            rowpGetAgentMasterHstViewRow.ItemArray = columnValuesArray
            ' Adding is where the five-column unique constraint is checked, so a row that repeats
            ' an existing key throws here and is not added.
            Me.Rows.Add(rowpGetAgentMasterHstViewRow)
            Return rowpGetAgentMasterHstViewRow
        End Function
        
        ''' <summary>
        ''' Looks up one row by the full primary key that InitClass sets up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByHistoryDateqCommAssetClassFundCommCatqAgentCodeqSubAgentCode(ByVal HistoryDate As Date, ByVal qCommAssetClass As String, ByVal FundCommCat As String, ByVal qAgentCode As String, ByVal qSubAgentCode As String) As pGetAgentMasterHstViewRow
            ' Values must be given in key order: history date, asset class, fund category, agent
            ' code and sub-agent code. Rows.Find returns Nothing when no row matches, so a caller
            ' has to test for that before using the result.
            Return CType(Me.Rows.Find(New Object() {HistoryDate, qCommAssetClass, FundCommCat, qAgentCode, qSubAgentCode}),pGetAgentMasterHstViewRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance obtained through CreateInstance but
        ''' carries no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pGetAgentMasterHstViewDataTable = CType(MyBase.Clone,pGetAgentMasterHstViewDataTable)
            ' Rebinds the column fields to the clone's own columns so its typed properties do not
            ' refer to the source table's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base DataTable operations such as Clone produce this typed table rather than a
        ''' plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pGetAgentMasterHstViewDataTable()
        End Function
        
        ''' <summary>
        ''' Finds each column by name in the existing collection instead of creating it. This is
        ''' what a cloned or deserialized table needs, because its columns already exist. A name
        ''' that is not found leaves that field as Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' Creates the sixteen columns in a fixed order and then sets the key and per-column rules.
        ''' The column order here is the order AddpGetAgentMasterHstViewRow relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Every column is mapped as an XML element, so each value is written as a child
            ' element of the row rather than as an attribute.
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
            ' Passing true makes this five-column unique constraint the table's primary key as
            ' well, and that is the key Rows.Find uses. Two rows may share an agent code as long
            ' as at least one of the other key values differs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHistoryDate, Me.columnqCommAssetClass, Me.columnFundCommCat, Me.columnqAgentCode, Me.columnqSubAgentCode}, true))
            ' Every column in this table disallows DBNull, so a row has to carry a value in all
            ' sixteen columns before it can be added.
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqCommAssetClass.AllowDBNull = false
            ' MaxLength caps string length: setting a value longer than the limit, such as an
            ' eleven-character asset class against 10, throws rather than truncating.
            Me.columnqCommAssetClass.MaxLength = 10
            Me.columnFundCommCat.AllowDBNull = false
            Me.columnFundCommCat.MaxLength = 100
            Me.columnqAgentCode.AllowDBNull = false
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
        
        ''' <summary>
        ''' Returns a detached typed row that carries this table's schema; it is not part of the
        ''' table until AddpGetAgentMasterHstViewRow adds it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpGetAgentMasterHstViewRow() As pGetAgentMasterHstViewRow
            Return CType(Me.NewRow,pGetAgentMasterHstViewRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it creates a row, which is how NewRow yields a typed row
        ''' that the casts in this class can rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pGetAgentMasterHstViewRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type it stores, matching the type NewRowFromBuilder
        ''' creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pGetAgentMasterHstViewRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first so the ordinary DataTable events fire before the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event's backing field is Nothing when no handler is attached, and in that case
            ' no typed argument object is created.
            If (Not (Me.pGetAgentMasterHstViewRowChangedEvent) Is Nothing) Then
                RaiseEvent pGetAgentMasterHstViewRowChanged(Me, New pGetAgentMasterHstViewRowChangeEvent(CType(e.Row,pGetAgentMasterHstViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pGetAgentMasterHstViewRowChangingEvent) Is Nothing) Then
                RaiseEvent pGetAgentMasterHstViewRowChanging(Me, New pGetAgentMasterHstViewRowChangeEvent(CType(e.Row,pGetAgentMasterHstViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pGetAgentMasterHstViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent pGetAgentMasterHstViewRowDeleted(Me, New pGetAgentMasterHstViewRowChangeEvent(CType(e.Row,pGetAgentMasterHstViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pGetAgentMasterHstViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent pGetAgentMasterHstViewRowDeleting(Me, New pGetAgentMasterHstViewRowChangeEvent(CType(e.Row,pGetAgentMasterHstViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no pending deletion is kept for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepGetAgentMasterHstViewRow(ByVal row As pGetAgentMasterHstViewRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XML serialization calls this through the schema-provider attribute. It returns a complex
        ''' type for one table and makes sure the full dataset schema is present in the given set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' A fresh DsProAgyBo is created only to read its namespace and schema.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProAgyBo = New DsProAgyBo()
            ' The first wildcard accepts from zero to an unbounded number of elements in the XML
            ' Schema namespace, with lax validation.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue for MaxOccurs stands for unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard must appear at least once and, with MaxOccurs left at its
            ' default, at most once; it takes diffgram content, also with lax validation.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes have fixed values, so the namespace and table type name they carry
            ' cannot vary in conforming XML.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace is taken from the dataset instance rather than set here.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pGetAgentMasterHstViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is the one added to the set, not the per-table type built above.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When schemas already exist for this target namespace, each is compared with the
            ' dataset schema to avoid adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serialized once, then compared byte by byte against each candidate's
                    ' serialized form.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is emptied before each write.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Length is checked first, so candidates of a different size are skipped
                        ' without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The position test comes first, and AndAlso stops ReadByte from being
                            ' called once s1 has been read to its end; the loop also stops at the
                            ' first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, and the method returns
                            ' without adding the schema; the Finally block still closes both
                            ' streams on this early return.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit from the Try, whether by return, normal end of the loop
                    ' or exception.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached only when no existing schema matched, or none existed for the namespace, so
            ' the set gains this schema once.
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
        ''' Column setup runs between BeginInit and EndInit, so the table applies
        ''' initialization-time settings together when EndInit is called.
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
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without copying its columns or rows.
        ''' The table must belong to a DataSet, because table.DataSet is read with no null check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only where the source differs from its
            ' DataSet, so values that matched the DataSet are left at this table's defaults.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two culture objects with the same
            ' name count as equal here.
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
        
        ''' <summary>
        ''' Used when the table is deserialized: the base restores the columns, which then only need
        ''' to be bound to the fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Without this step the column properties would not point at the restored columns.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' ColNameColumn and ColValueColumn return the fields for the two columns of this table.
        ''' </summary>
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
        
        ''' <summary>
        ''' As in the history table, this counts the current row collection on each call and is
        ''' hidden from designer property grids.
        ''' </summary>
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
