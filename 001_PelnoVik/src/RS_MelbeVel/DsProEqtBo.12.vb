' Defines typed tables nested in the DsProEqtBo DataSet: LorvoVexInvEventTrnDataTable, whose rows
' hold seventeen columns keyed by the string qEventMainID, and the start of TmpCorpEventDataTable.
' Callers add rows either as a built row or as a list of values, look rows up by key, and get
' typed events after the base DataTable has handled each change. The column properties return
' fields that InitClass fills when it creates the columns and that InitVars fills again by name
' after Clone. GetTypedTableSchema describes the table for XML serialization and adds the DataSet
' schema to a schema set only when an identical copy is not already there.
Namespace RS_MelbeVel
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexInvEventTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexInvEventTrnRow)
        
        ''' <summary>
        ''' Each column property returns a cached DataColumn field, so callers reach the column
        ''' without looking it up by name. InitClass sets the field and InitVars sets it again;
        ''' until one of them has run, the property returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        ''' <summary>
        ''' DateEx, ExpiryDate and KeyInDate are the Date-typed columns in this table. All the
        ''' others hold strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateExColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateEx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpiryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpiryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qActionCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqActionCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPContactPerson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPEmail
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
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' This is the size of the Rows collection. That collection still holds rows marked
                ' Deleted until their changes are accepted, so the count can be higher than the
                ' number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexInvEventTrnRow
            Get
                ' The index is zero-based, and a value outside 0 to Count-1 makes the Rows
                ' collection throw. The cast succeeds because NewRowFromBuilder makes every row of
                ' this table a LorvoVexInvEventTrnRow.
                Return CType(Me.Rows(index),LorvoVexInvEventTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised only from the OnRow overrides below, and only when at least
        ''' one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexInvEventTrnRowChanging As LorvoVexInvEventTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexInvEventTrnRowChanged As LorvoVexInvEventTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexInvEventTrnRowDeleting As LorvoVexInvEventTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexInvEventTrnRowDeleted As LorvoVexInvEventTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexInvEventTrnRow(ByVal row As LorvoVexInvEventTrnRow)
            ' The row must be detached, as one from NewLorvoVexInvEventTrnRow is. Adding it fails
            ' if a qEventMainID already exists in the table or if a column that disallows DBNull
            ' has no value.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexInvEventTrnRow( _
                    ByVal qEventMainID As String,  _
                    ByVal qEventGroupID As String,  _
                    ByVal qEventType As String,  _
                    ByVal EventName As String,  _
                    ByVal EventGrpName As String,  _
                    ByVal qProductType As String,  _
                    ByVal Exchange As String,  _
                    ByVal qStockCode As String,  _
                    ByVal DateEx As Date,  _
                    ByVal ExpiryDate As Date,  _
                    ByVal qActionCode As String,  _
                    ByVal CPContactPerson As String,  _
                    ByVal CPTel As String,  _
                    ByVal CPEmail As String,  _
                    ByVal Description As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As LorvoVexInvEventTrnRow
            ' NewRow goes through NewRowFromBuilder, so the row is already the typed class before
            ' its values are set.
            Dim rowLorvoVexInvEventTrnRow As LorvoVexInvEventTrnRow = CType(Me.NewRow,LorvoVexInvEventTrnRow)
            ' Values are placed by position, so this order must match the order in which InitClass
            ' adds the columns. If the columns are reordered, this array has to change with them,
            ' or values will land in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {qEventMainID, qEventGroupID, qEventType, EventName, EventGrpName, qProductType, Exchange, qStockCode, DateEx, ExpiryDate, qActionCode, CPContactPerson, CPTel, CPEmail, Description, KeyInDate, KeyInBy}
            ' Setting ItemArray converts each value to its column type and checks string lengths.
            ' For example, a four-character qProductType breaks its MaxLength of 3 and throws
            ' before the row is added.
            rowLorvoVexInvEventTrnRow.ItemArray = columnValuesArray
            ' The unique key is checked here. A second row with an existing qEventMainID is
            ' rejected, and the new row is never returned.
            Me.Rows.Add(rowLorvoVexInvEventTrnRow)
            Return rowLorvoVexInvEventTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventMainID(ByVal qEventMainID As String) As LorvoVexInvEventTrnRow
            ' Find searches the primary key, which InitClass sets to qEventMainID through
            ' Constraint1. It returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {qEventMainID}),LorvoVexInvEventTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema into a new table that CreateInstance supplies, but
            ' without rows.
            Dim cln As LorvoVexInvEventTrnDataTable = CType(MyBase.Clone,LorvoVexInvEventTrnDataTable)
            ' InitVars binds the cached column fields to the clone's own columns by name. Without
            ' it, the clone's column properties would not refer to its own columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base DataTable operations such as Clone use this method to get an instance of the
            ' typed class rather than a plain DataTable.
            Return New LorvoVexInvEventTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A name lookup on the Columns collection returns Nothing when the name is absent. A
            ' renamed column therefore leaves its field as Nothing here instead of raising an
            ' error.
            Me.columnqEventMainID = MyBase.Columns("qEventMainID")
            Me.columnqEventGroupID = MyBase.Columns("qEventGroupID")
            Me.columnqEventType = MyBase.Columns("qEventType")
            Me.columnEventName = MyBase.Columns("EventName")
            Me.columnEventGrpName = MyBase.Columns("EventGrpName")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnExchange = MyBase.Columns("Exchange")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnDateEx = MyBase.Columns("DateEx")
            Me.columnExpiryDate = MyBase.Columns("ExpiryDate")
            Me.columnqActionCode = MyBase.Columns("qActionCode")
            Me.columnCPContactPerson = MyBase.Columns("CPContactPerson")
            Me.columnCPTel = MyBase.Columns("CPTel")
            Me.columnCPEmail = MyBase.Columns("CPEmail")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Columns.Add calls fixes the column positions that the value array
            ' in AddLorvoVexInvEventTrnRow depends on.
            Me.columnqEventMainID = New Global.System.Data.DataColumn("qEventMainID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventMainID)
            Me.columnqEventGroupID = New Global.System.Data.DataColumn("qEventGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventGroupID)
            Me.columnqEventType = New Global.System.Data.DataColumn("qEventType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventType)
            Me.columnEventName = New Global.System.Data.DataColumn("EventName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventName)
            Me.columnEventGrpName = New Global.System.Data.DataColumn("EventGrpName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventGrpName)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnExchange = New Global.System.Data.DataColumn("Exchange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchange)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            ' DateEx, ExpiryDate and KeyInDate are created as Date columns, matching the Date
            ' parameters of AddLorvoVexInvEventTrnRow.
            Me.columnDateEx = New Global.System.Data.DataColumn("DateEx", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateEx)
            Me.columnExpiryDate = New Global.System.Data.DataColumn("ExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryDate)
            Me.columnqActionCode = New Global.System.Data.DataColumn("qActionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqActionCode)
            Me.columnCPContactPerson = New Global.System.Data.DataColumn("CPContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPContactPerson)
            Me.columnCPTel = New Global.System.Data.DataColumn("CPTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPTel)
            Me.columnCPEmail = New Global.System.Data.DataColumn("CPEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPEmail)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The True argument makes this unique constraint the table's primary key on
            ' qEventMainID. FindByqEventMainID depends on that key and cannot search without it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventMainID}, true))
            ' Every column below is set to disallow DBNull, so a row needs a value in all
            ' seventeen columns before the table accepts it.
            Me.columnqEventMainID.AllowDBNull = false
            Me.columnqEventMainID.Unique = true
            ' String limits are counted in characters. A qEventMainID may hold up to 20
            ' characters, and a 21-character value is rejected when it is set.
            Me.columnqEventMainID.MaxLength = 20
            Me.columnqEventGroupID.AllowDBNull = false
            Me.columnqEventGroupID.MaxLength = 20
            Me.columnqEventType.AllowDBNull = false
            Me.columnqEventType.MaxLength = 20
            Me.columnEventName.AllowDBNull = false
            Me.columnEventName.MaxLength = 50
            Me.columnEventGrpName.AllowDBNull = false
            Me.columnEventGrpName.MaxLength = 50
            Me.columnqProductType.AllowDBNull = false
            ' qProductType has the tightest limit in this table at 3 characters, while CPEmail
            ' allows up to 128.
            Me.columnqProductType.MaxLength = 3
            Me.columnExchange.AllowDBNull = false
            Me.columnExchange.MaxLength = 25
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnDateEx.AllowDBNull = false
            Me.columnExpiryDate.AllowDBNull = false
            Me.columnqActionCode.AllowDBNull = false
            Me.columnqActionCode.MaxLength = 10
            Me.columnCPContactPerson.AllowDBNull = false
            Me.columnCPContactPerson.MaxLength = 50
            Me.columnCPTel.AllowDBNull = false
            Me.columnCPTel.MaxLength = 64
            Me.columnCPEmail.AllowDBNull = false
            Me.columnCPEmail.MaxLength = 128
            Me.columnDescription.AllowDBNull = false
            ' 2147483647 is Int32.MaxValue, so Description has no practical length limit.
            Me.columnDescription.MaxLength = 2147483647
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexInvEventTrnRow() As LorvoVexInvEventTrnRow
            ' The row is created detached and does not appear in Rows until it is passed to
            ' AddLorvoVexInvEventTrnRow. Every column must be filled first, because none accepts
            ' DBNull.
            Return CType(Me.NewRow,LorvoVexInvEventTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow build the typed row. The casts in Item, AddLorvoVexInvEventTrnRow and
            ' NewLorvoVexInvEventTrnRow depend on it and would fail with a plain DataRow.
            Return New LorvoVexInvEventTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' GetRowType tells the base DataTable which row class this table uses, so typed arrays
            ' of rows can be created.
            Return GetType(LorvoVexInvEventTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base method runs first so the DataTable's own RowChanged handling finishes
            ' before the typed event. The hidden event field is Nothing when no handler is
            ' attached, and in that case no event arguments are built.
            MyBase.OnRowChanged(e)
            If (Not (Me.LorvoVexInvEventTrnRowChangedEvent) Is Nothing) Then
                ' The generic event arguments are wrapped in a LorvoVexInvEventTrnRowChangeEvent
                ' that carries the typed row and the same DataRowAction.
                RaiseEvent LorvoVexInvEventTrnRowChanged(Me, New LorvoVexInvEventTrnRowChangeEvent(CType(e.Row,LorvoVexInvEventTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowChanging is raised before the change is applied, so a typed handler sees the row
            ' while the change is still pending.
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexInvEventTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexInvEventTrnRowChanging(Me, New LorvoVexInvEventTrnRowChangeEvent(CType(e.Row,LorvoVexInvEventTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' At this point the row is in the Deleted state. A handler that reads its columns must
            ' ask for the Original version, because reading the current values of a deleted row
            ' throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexInvEventTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexInvEventTrnRowDeleted(Me, New LorvoVexInvEventTrnRowChangeEvent(CType(e.Row,LorvoVexInvEventTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowDeleting is raised before the row is marked Deleted, so handlers can still read
            ' its current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexInvEventTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexInvEventTrnRowDeleting(Me, New LorvoVexInvEventTrnRowChangeEvent(CType(e.Row,LorvoVexInvEventTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexInvEventTrnRow(ByVal row As LorvoVexInvEventTrnRow)
            ' Remove takes the row out of the collection at once instead of marking it Deleted. No
            ' deletion remains for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' This method builds the XML schema type for the table: a sequence of any elements
            ' from the XML Schema namespace, followed by one from the diffgram namespace. It also
            ' adds two fixed attributes naming the DataSet namespace and this table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DsProEqtBo is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProEqtBo = New DsProEqtBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' A MinOccurs of 0 and a MaxOccurs of Decimal.MaxValue let this part of the sequence
            ' repeat any number of times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element is required at least once, while the schema elements before it
            ' are optional.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexInvEventTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds schemas for the DataSet's target namespace, each one is
            ' compared byte by byte with this schema. If none of them match, the schema is added
            ' at the end of the method.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the serialized DataSet schema once, and each candidate schema is
                    ' written into s2 to compare against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate so that bytes left over from an
                        ' earlier schema do not affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be equal, so the byte scan runs only
                        ' when the lengths match. Both positions are rewound to start the scan
                        ' from the first byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first byte that differs or at the end of s1.
                            ' Reaching the end means every byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' An identical schema is already in the set, so the type is returned
                            ' without adding a copy. For example, a second call with the same set
                            ' finds the schema added by the first call and stops here.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This line is reached when the namespace is absent from the set or when no schema
            ' there matched byte for byte. In the second case, the set ends up with more than one
            ' schema for the same target namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TmpCorpEventDataTable
        Inherits Global.System.Data.TypedTableBase(Of TmpCorpEventRow)
        
        ''' <summary>
        ''' These fields cache the TmpCorpEvent columns for this table's code. Each field stays
        ''' Nothing until code assigns the matching column.
        ''' </summary>
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnValueDate As Global.System.Data.DataColumn
        
        Private columnPayDate As Global.System.Data.DataColumn
        
        Private columnAccDate As Global.System.Data.DataColumn
        
        Private columnExchgRateSF As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnCummFV As Global.System.Data.DataColumn
        
        Private columnBaseMasterUnits As Global.System.Data.DataColumn
        
        Private columnCostSC As Global.System.Data.DataColumn
        
        Private columnCostFC As Global.System.Data.DataColumn
        
        Private columnCummCost As Global.System.Data.DataColumn
        
        Private columnSCGrossProceed As Global.System.Data.DataColumn
        
        Private columnSCNetProceed As Global.System.Data.DataColumn
        
        Private columnBrokerageFee As Global.System.Data.DataColumn
        
        Private columnClearingFee As Global.System.Data.DataColumn
        
        Private columnStampDuty As Global.System.Data.DataColumn
        
        Private columnOtherFee As Global.System.Data.DataColumn
        
        Private columnVAT As Global.System.Data.DataColumn
        
        Private columnVATF As Global.System.Data.DataColumn
        
        Private columnSalesTax As Global.System.Data.DataColumn
        
        Private columnCustodianFeeCC As Global.System.Data.DataColumn
        
        Private columnCustodianFeeFC As Global.System.Data.DataColumn
        
        Private columnCustCurrency As Global.System.Data.DataColumn
        
        Private columnqEvtDeclareID As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before the columns are built, and BeginInit and EndInit bracket
            ' InitClass. This way the table completes its initialization once, after all columns
            ' and constraints exist.
            Me.TableName = "TmpCorpEvent"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
