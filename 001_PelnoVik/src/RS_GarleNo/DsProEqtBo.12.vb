' Two typed tables nested in the DsProEqtBo dataset appear here. For LorvoVexInvEventTrnDataTable
' the code exposes each column as a property and builds the seventeen-column schema with its
' primary key, non-null rules and length limits. It also creates, adds, finds and removes typed
' rows, and re-raises the base DataTable row events as typed events. The column fields are filled
' by InitClass when the schema is built and rebound by InitVars after cloning, and every accessor
' and the key lookup depend on them. GetTypedTableSchema gives XML serialization a schema type and
' adds the dataset schema to a caller's set only when no identical copy is there.
' BoEqtEvtDecTmpDataTable starts a second table with eight column fields and two constructors.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexInvEventTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexInvEventTrnRow)
            
            ''' <summary>
            ''' Each column accessor returns whatever DataColumn reference InitClass or InitVars
            ''' last stored in the matching field, so callers can index rows by column object
            ''' instead of by name string.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DateExColumn() As Global.System.Data.DataColumn
                Get
                    ' DateEx holds a Date-typed column (see InitClass), so values read through it
                    ' are Date, not String.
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
            
            ''' <summary>
            ''' Count reads Rows.Count directly, so rows marked Deleted but not yet accepted are
            ''' still counted. Browsable(false) hides the property from designer property grids.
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
            ''' Item indexes Rows by position, so an index below zero or at or above Count throws.
            ''' The cast cannot fail because NewRowFromBuilder makes every row of this table a
            ''' LorvoVexInvEventTrnRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexInvEventTrnRow
                Get
                    Return CType(Me.Rows(index),LorvoVexInvEventTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised only from the OnRow* overrides below, and only
            ''' when at least one handler is attached.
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
                ' The row must come from this table's NewLorvoVexInvEventTrnRow and must not
                ' already belong to a table. Adding checks constraints, so a qEventMainID already
                ' present, or a column left empty, makes Rows.Add throw and the row is not added.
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
                ' Builds the row in three steps: a detached typed row from NewRow, its values set
                ' all at once, then the add. Constraints are checked only when the row joins the
                ' table.
                Dim rowLorvoVexInvEventTrnRow As LorvoVexInvEventTrnRow = CType(Me.NewRow,LorvoVexInvEventTrnRow)
                ' ItemArray is positional, so the order of this array must match the column order
                ' created in InitClass. For example, the ninth entry, DateEx, lands in the column
                ' at index 8. Reordering either list would silently put values in the wrong
                ' columns, or fail on a type mismatch.
                Dim columnValuesArray() As Object = New Object() {qEventMainID, qEventGroupID, qEventType, EventName, EventGrpName, qProductType, Exchange, qStockCode, DateEx, ExpiryDate, qActionCode, CPContactPerson, CPTel, CPEmail, Description, KeyInDate, KeyInBy}
                ' Assigning values checks type and MaxLength at once. For example, a qProductType
                ' of "ABCD" (4 characters) breaks the 3-character limit and throws here, before
                ' the row is ever added.
                rowLorvoVexInvEventTrnRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLorvoVexInvEventTrnRow)
                Return rowLorvoVexInvEventTrnRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventMainID(ByVal qEventMainID As String) As LorvoVexInvEventTrnRow
                ' Rows.Find searches on the primary key that Constraint1 sets up in InitClass and
                ' returns Nothing when no row matches. Matching follows the table's CaseSensitive
                ' setting.
                Return CType(Me.Rows.Find(New Object() {qEventMainID}),LorvoVexInvEventTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a fresh instance made by CreateInstance,
                ' which is why this cast succeeds. It does not copy rows.
                Dim cln As LorvoVexInvEventTrnDataTable = CType(MyBase.Clone,LorvoVexInvEventTrnDataTable)
                ' The clone's cached column fields must be rebound to its own DataColumn objects.
                ' Without InitVars, the clone's column properties would not refer to the clone's
                ' columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this when it needs a new table of the same kind, as in
                ' Clone, so the result keeps this typed class.
                Return New LorvoVexInvEventTrnDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' InitVars looks each column up by name instead of creating it. A name missing
                ' from Columns leaves the matching field Nothing, so renaming a column in
                ' InitClass requires the same change here.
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
                ' The order in which columns are added fixes their ordinal positions, which
                ' AddLorvoVexInvEventTrnRow relies on through ItemArray.
                Me.columnqEventMainID = New Global.System.Data.DataColumn("qEventMainID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Each DataColumn is created with no expression and is mapped as an XML element,
                ' then added at once so its ordinal follows the creation order.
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
                ' DateEx, ExpiryDate and KeyInDate are the only Date-typed columns; every other
                ' column stores String.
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
                ' The last argument, true, makes this unique constraint the table's primary key on
                ' qEventMainID alone. Rows.Find in FindByqEventMainID needs it.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventMainID}, true))
                ' The key column rejects nulls and duplicates and holds at most 20 characters.
                ' Unique repeats what Constraint1 already enforces.
                Me.columnqEventMainID.AllowDBNull = false
                Me.columnqEventMainID.Unique = true
                Me.columnqEventMainID.MaxLength = 20
                ' Every column here disallows DBNull, and none has a default value. A row from
                ' NewLorvoVexInvEventTrnRow must therefore have every field set before it is added,
                ' or Rows.Add throws.
                Me.columnqEventGroupID.AllowDBNull = false
                Me.columnqEventGroupID.MaxLength = 20
                Me.columnqEventType.AllowDBNull = false
                Me.columnqEventType.MaxLength = 20
                Me.columnEventName.AllowDBNull = false
                Me.columnEventName.MaxLength = 50
                Me.columnEventGrpName.AllowDBNull = false
                Me.columnEventGrpName.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                ' qProductType allows only 3 characters, the tightest limit on any column here.
                Me.columnqProductType.MaxLength = 3
                Me.columnExchange.AllowDBNull = false
                Me.columnExchange.MaxLength = 25
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' Date columns get no MaxLength because that limit applies only to string columns.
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
                ' This limit equals Integer.MaxValue, so Description has no practical length cap,
                ' unlike the other string columns.
                Me.columnDescription.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexInvEventTrnRow() As LorvoVexInvEventTrnRow
                ' The new row is Detached: it has this table's schema but is not in Rows. Count,
                ' Item and FindByqEventMainID do not see it until it is passed to
                ' AddLorvoVexInvEventTrnRow.
                Return CType(Me.NewRow,LorvoVexInvEventTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This override is what makes NewRow return LorvoVexInvEventTrnRow, so the casts in
                ' this class succeed.
                Return New LorvoVexInvEventTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class it holds, matching the type made in
                ' NewRowFromBuilder.
                Return GetType(LorvoVexInvEventTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers on the untyped RowChanged event fire
                ' before the typed event, which receives the row cast to LorvoVexInvEventTrnRow.
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexInvEventTrnRowChangedEvent) Is Nothing) Then
                    ' The handler check avoids building the typed event argument when nothing
                    ' listens. e.Action passes on whether the row was added, changed, deleted or
                    ' committed.
                    RaiseEvent LorvoVexInvEventTrnRowChanged(Me, New LorvoVexInvEventTrnRowChangeEvent(CType(e.Row,LorvoVexInvEventTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before the change is applied, so handlers see the row's values
                ' as they are before the pending change described by e.Action.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexInvEventTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexInvEventTrnRowChanging(Me, New LorvoVexInvEventTrnRowChangeEvent(CType(e.Row,LorvoVexInvEventTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexInvEventTrnRowDeletedEvent) Is Nothing) Then
                    ' By the time RowDeleted fires, the row is in the Deleted state, so handlers
                    ' that read its current column values through the typed row get an exception.
                    ' Use RowDeleting to read them.
                    RaiseEvent LorvoVexInvEventTrnRowDeleted(Me, New LorvoVexInvEventTrnRowChangeEvent(CType(e.Row,LorvoVexInvEventTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexInvEventTrnRowDeletingEvent) Is Nothing) Then
                    ' RowDeleting fires while the row still holds its values, so handlers can
                    ' still read them here.
                    RaiseEvent LorvoVexInvEventTrnRowDeleting(Me, New LorvoVexInvEventTrnRowChangeEvent(CType(e.Row,LorvoVexInvEventTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexInvEventTrnRow(ByVal row As LorvoVexInvEventTrnRow)
                ' Rows.Remove deletes the row and accepts the deletion at once, so the row leaves
                ' the table outright rather than staying as a pending Deleted row. Use the row's
                ' Delete to keep a change that can later be written back.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type that XmlSchemaProvider names for this table. It is a
                ' sequence of two wildcard elements plus two fixed attributes, and it also makes
                ' sure the dataset's full schema is present in xs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and serializable
                ' schema.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                ' The first wildcard covers an optional, repeatable inline schema in the XML
                ' Schema namespace. Lax processing validates it only where a definition is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard covers the data itself in the diffgram namespace. It must
                ' appear, because MinOccurs is 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the dataset namespace and the table class name, so the
                ' reader can rebuild the right typed table.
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
                ' When xs already holds schemas under the same target namespace, each one is
                ' compared byte for byte with the dataset schema. That keeps the same schema from
                ' being added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each candidate is written
                        ' into s2, which SetLength(0) empties before every pass.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot match, so the byte walk runs only
                            ' when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the end of
                                ' s1 or at the first differing pair.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched, so the schema is
                                ' already in xs and the type is returned without adding it. For
                                ' example, with two 500-byte streams that differ at byte 120,
                                ' s1.Position stops at 121, not 500, and the next candidate is
                                ' tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams even on the early Return inside
                        ' the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema under this target namespace, or when none of those
                ' schemas matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoEqtEvtDecTmpDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoEqtEvtDecTmpRow)
            
            ''' <summary>
            ''' Cached references to this table's eight columns; they start as Nothing until code
            ''' assigns them.
            ''' </summary>
            Private columnqEvtID As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnExDate As Global.System.Data.DataColumn
            
            Private columnDeclareDate As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnFileDate As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' Setting TableName before InitClass gives the table its fixed name. BeginInit and
                ' EndInit bracket InitClass so the column and constraint setup is applied as one
                ' initialization.
                Me.TableName = "BoEqtEvtDecTmp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings only, not columns or rows, from an existing untyped
                ' table.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value. When they match, this table keeps inheriting them
                ' from whichever dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whatever their values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
        End Class
        
    End Class
    
End Namespace
