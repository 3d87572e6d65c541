' Defines strongly typed ADO.NET DataTable classes nested in the DsProGenBo DataSet: a
' seventeen-column table keyed by GLKey, and a table with thirty declared column fields. Each
' table keeps private DataColumn fields. InitClass fills them while building the schema, and
' InitVars refills them by column name after Clone or deserialization, so the typed column
' properties point at the columns the table actually holds. NewRow routes through
' NewRowFromBuilder, so every row is of the typed row class; rows are then filled and added under
' the schema's constraints. Base row notifications are forwarded as typed events, and
' GetTypedTableSchema supplies the XML schema used when a table is serialized by itself.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexManualJournalTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexManualJournalTrnRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base notification and before the change is
            ''' committed. A handler that throws aborts the add or edit, so validation can live
            ''' here.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowChanging As LorvoVexManualJournalTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged once the change has been applied. e.Action tells an add
            ''' from a change, commit or rollback.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowChanged As LorvoVexManualJournalTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row still holds its current values, so handlers
            ''' can read them before the row is marked deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowDeleting As LorvoVexManualJournalTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted. The row is then in the Deleted state, and reading its
            ''' current values throws, so handlers should use DataRowVersion.Original if they need
            ''' the data.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowDeleted As LorvoVexManualJournalTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Each column property returns the field that InitClass or InitVars set. If neither
            ''' has run on this instance, the field is Nothing and so is the property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AutoPostFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAutoPostFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBCC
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
            ''' Browsable(false) hides this from designers' property grids. The count includes rows
            ''' marked deleted but not yet accepted, because Delete only flags a row and leaves it
            ''' in Rows until AcceptChanges.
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
            ''' Casts the untyped row at that position. An index outside 0 to Count - 1 throws from
            ''' the row collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexManualJournalTrnRow
                Get
                    Return CType(Me.Rows(index),LorvoVexManualJournalTrnRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexManualJournalTrnRow(ByVal row As LorvoVexManualJournalTrnRow)
                ' The row must come from NewLorvoVexManualJournalTrnRow on this table. Adding a row
                ' that already belongs to a table throws.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call and returns it in the Added state. Argument
            ''' order must match the column order built in InitClass, since the values are assigned
            ''' positionally through ItemArray.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexManualJournalTrnRow(ByVal GLKey As String, ByVal JournalID As String, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal AccDate As Date, ByVal Description As String, ByVal Amount As Decimal, ByVal TrialBalanceRef As String, ByVal UnitPricingFlag As Short, ByVal ApprovalStatus As String, ByVal AppDtTime As Date, ByVal AppOrRejBy As String, ByVal AutoPostFlag As Short, ByVal BCC As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexManualJournalTrnRow
                ' NewRow calls NewRowFromBuilder, so the cast to the typed row cannot fail.
                Dim rowLorvoVexManualJournalTrnRow As LorvoVexManualJournalTrnRow = CType(Me.NewRow,LorvoVexManualJournalTrnRow)
                ' The seventeen values line up one to one with the seventeen columns, in the order
                ' InitClass adds them. Reordering either side silently puts values in the wrong
                ' columns or fails type conversion.
                Dim columnValuesArray() As Object = New Object() {GLKey, JournalID, GLCode, qFundCode, qCurrencyCode, AccDate, Description, Amount, TrialBalanceRef, UnitPricingFlag, ApprovalStatus, AppDtTime, AppOrRejBy, AutoPostFlag, BCC, KeyInDate, KeyInBy}
                ' Setting ItemArray converts each value to its column type and enforces MaxLength.
                ' For example, a 20-character GLKey is rejected because that column allows 19. A
                ' Nothing element leaves the column at its default, which here is DBNull.
                rowLorvoVexManualJournalTrnRow.ItemArray = columnValuesArray
                ' Adding enforces AllowDBNull and the GLKey primary key. A null in any of the
                ' sixteen non-nullable columns, or a GLKey already in the table, throws here, and
                ' the row is not added.
                Me.Rows.Add(rowLorvoVexManualJournalTrnRow)
                Return rowLorvoVexManualJournalTrnRow
            End Function
            
            ''' <summary>
            ''' Looks the row up through the primary key that the constraint in InitClass sets on
            ''' GLKey. Returns Nothing when no row matches. Whether the comparison is case-sensitive
            ''' follows the table's CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByGLKey(ByVal GLKey As String) As LorvoVexManualJournalTrnRow
                ' Find takes an array of key values in primary-key column order. The key has only
                ' GLKey, so the array has one element.
                Return CType(Me.Rows.Find(New Object() {GLKey}),LorvoVexManualJournalTrnRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema only, not the rows. The base clone builds a new instance through
            ''' CreateInstance and copies the columns into it, but the typed column fields of the
            ''' copy are still unset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As LorvoVexManualJournalTrnDataTable = CType(MyBase.Clone,LorvoVexManualJournalTrnDataTable)
                ' Rebinds the copy's column fields to its own columns. Without this, every column
                ' property on the clone would return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base Clone and Copy so that copies are of this typed class instead of a
            ''' plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New LorvoVexManualJournalTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name in the existing collection instead of creating them. A name
            ''' that is missing leaves its field Nothing, so renaming a column in InitClass also
            ''' requires renaming it here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnGLKey = MyBase.Columns("GLKey")
                Me.columnJournalID = MyBase.Columns("JournalID")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnTrialBalanceRef = MyBase.Columns("TrialBalanceRef")
                Me.columnUnitPricingFlag = MyBase.Columns("UnitPricingFlag")
                Me.columnApprovalStatus = MyBase.Columns("ApprovalStatus")
                Me.columnAppDtTime = MyBase.Columns("AppDtTime")
                Me.columnAppOrRejBy = MyBase.Columns("AppOrRejBy")
                Me.columnAutoPostFlag = MyBase.Columns("AutoPostFlag")
                Me.columnBCC = MyBase.Columns("BCC")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Builds the schema for a fresh table: column order, types, the primary key,
            ''' nullability and string lengths. Column order here defines the positional order
            ''' AddLorvoVexManualJournalTrnRow depends on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' No expression is given, so the column holds stored values. MappingType.Element
                ' writes it as a child element, not an attribute, in DataSet XML.
                Me.columnGLKey = New Global.System.Data.DataColumn("GLKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLKey)
                Me.columnJournalID = New Global.System.Data.DataColumn("JournalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalID)
                Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                ' Date and Decimal columns convert assigned values to those types. A value that
                ' cannot convert throws when the column is set.
                Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnTrialBalanceRef = New Global.System.Data.DataColumn("TrialBalanceRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrialBalanceRef)
                ' The flag columns are Short, so callers must pass values in the Short range,
                ' −32768 to 32767.
                Me.columnUnitPricingFlag = New Global.System.Data.DataColumn("UnitPricingFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitPricingFlag)
                Me.columnApprovalStatus = New Global.System.Data.DataColumn("ApprovalStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnApprovalStatus)
                Me.columnAppDtTime = New Global.System.Data.DataColumn("AppDtTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAppDtTime)
                Me.columnAppOrRejBy = New Global.System.Data.DataColumn("AppOrRejBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAppOrRejBy)
                Me.columnAutoPostFlag = New Global.System.Data.DataColumn("AutoPostFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAutoPostFlag)
                Me.columnBCC = New Global.System.Data.DataColumn("BCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True as the last argument makes GLKey the table's primary key, not just
                ' a unique column. That is what lets FindByGLKey and Rows.Find work.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGLKey}, true))
                Me.columnGLKey.AllowDBNull = false
                Me.columnGLKey.Unique = true
                Me.columnGLKey.MaxLength = 19
                ' JournalID gets a length limit but no AllowDBNull = false. It is the only column
                ' in this table that may hold DBNull.
                Me.columnJournalID.MaxLength = 19
                Me.columnGLCode.AllowDBNull = false
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                ' qCurrencyCode values longer than three characters are rejected when assigned.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnAccDate.AllowDBNull = false
                Me.columnDescription.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Description has no practical length limit in
                ' the table. Only the non-null rule is enforced.
                Me.columnDescription.MaxLength = 2147483647
                Me.columnAmount.AllowDBNull = false
                Me.columnTrialBalanceRef.AllowDBNull = false
                Me.columnTrialBalanceRef.MaxLength = 20
                Me.columnUnitPricingFlag.AllowDBNull = false
                Me.columnApprovalStatus.AllowDBNull = false
                ' ApprovalStatus is limited to five characters and must be present on every row.
                Me.columnApprovalStatus.MaxLength = 5
                Me.columnAppDtTime.AllowDBNull = false
                Me.columnAppOrRejBy.AllowDBNull = false
                Me.columnAppOrRejBy.MaxLength = 30
                Me.columnAutoPostFlag.AllowDBNull = false
                Me.columnBCC.AllowDBNull = false
                Me.columnBCC.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Gives callers an empty typed row to fill field by field before adding it, as an
            ''' alternative to the all-values overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexManualJournalTrnRow() As LorvoVexManualJournalTrnRow
                ' The new row is detached until it is passed to AddLorvoVexManualJournalTrnRow.
                Return CType(Me.NewRow,LorvoVexManualJournalTrnRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this with a builder that links the row to this table.
            ''' Returning the typed row class here is what makes every cast to
            ''' LorvoVexManualJournalTrnRow in this class succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LorvoVexManualJournalTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so collections and designers work
            ''' with the typed rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexManualJournalTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Checking for handlers first avoids allocating event arguments when nothing is
                ' subscribed. The base call above has already raised the untyped RowChanged event.
                If (Not (Me.LorvoVexManualJournalTrnRowChangedEvent) Is Nothing) Then
                    ' The cast succeeds because NewRowFromBuilder makes every row in this table a
                    ' LorvoVexManualJournalTrnRow.
                    RaiseEvent LorvoVexManualJournalTrnRowChanged(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs the base RowChanging notification first, then the typed event. An exception
            ''' from either handler stops the pending change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexManualJournalTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexManualJournalTrnRowChanging(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row passed on is already in the Deleted state. The typed wrapper only casts it,
            ''' so no row values are read here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexManualJournalTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexManualJournalTrnRowDeleted(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the row is marked deleted, giving handlers a last chance to read the
            ''' row's current values or to throw and cancel the delete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexManualJournalTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexManualJournalTrnRowDeleting(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once instead of marking it deleted. The removal
            ''' therefore leaves no Deleted row for a later update to act on, unlike calling Delete
            ''' on the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexManualJournalTrnRow(ByVal row As LorvoVexManualJournalTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table, as named by the XmlSchemaProvider
            ''' attribute. It returns a complex type that declares the table's namespace and type
            ''' name, and registers the DataSet schema in xs unless an identical schema is already
            ''' there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace and serializable schema. No
                ' data of the caller's DataSet is used.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' so an inline schema may appear or not. Lax processing validates them only where
                ' a definition is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which is where DataSet XML places row data with its change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attribute values let a reader match this type to the DataSet's namespace
                ' and to this specific table class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexManualJournalTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace is a duplicate
                ' possible, so the byte comparison runs only in that case.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate schema is
                        ' then written into s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from a longer earlier
                            ' candidate from being counted in the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot be byte-equal, so the length
                            ' check skips the byte loop for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first pair of bytes that differ. The loop body is empty because
                                ' the reads in the condition do the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match. The existing schema
                                ' is reused, and xs is returned to unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path, including the early return on a
                        ' match and any exception from writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schemas for the namespace or none of them compared equal,
                ' so the DataSet schema is added exactly once for this call.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexSettlementTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexSettlementTrnRow)
            
            ''' <summary>
            ''' The thirty column fields below back the typed column properties. They stay Nothing
            ''' until InitClass or InitVars binds them to actual columns.
            ''' </summary>
            Private columnqSettleID As Global.System.Data.DataColumn
            
            Private columnqSubSettleID As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnAccDate As Global.System.Data.DataColumn
            
            Private columnRevDate As Global.System.Data.DataColumn
            
            Private columnqEventTrxID As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnqPaymentModeID As Global.System.Data.DataColumn
            
            Private columnSettleBankAcc As Global.System.Data.DataColumn
            
            Private columnBankedAmt As Global.System.Data.DataColumn
            
            Private columnBankGL As Global.System.Data.DataColumn
            
            Private columnSettleAmt As Global.System.Data.DataColumn
            
            Private columnSettleGL As Global.System.Data.DataColumn
            
            Private columnFXGainsAmt As Global.System.Data.DataColumn
            
            Private columnFXGainsGL As Global.System.Data.DataColumn
            
            Private columnFCSettAmt As Global.System.Data.DataColumn
            
            Private columnFCSettGL As Global.System.Data.DataColumn
            
            Private columnFCSettCostAmt As Global.System.Data.DataColumn
            
            Private columnFCSettCostGL As Global.System.Data.DataColumn
            
            Private columnPaymentRef As Global.System.Data.DataColumn
            
            Private columnVoucherNo As Global.System.Data.DataColumn
            
            Private columnTrialBalanceRef As Global.System.Data.DataColumn
            
            Private columnBCC As Global.System.Data.DataColumn
            
            Private columnReversalFlag As Global.System.Data.DataColumn
            
            Private columnRoundAdj As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds a new, empty table with its full schema. The name is set first so the table
            ''' is named while columns are added, and InitClass runs between BeginInit and EndInit
            ''' so the table treats the column setup as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexSettlementTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Creates an empty shell that copies table-level settings from an existing table but
            ''' no columns or rows. table.DataSet must not be Nothing, or the comparisons below
            ''' throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Settings equal to the owning DataSet's are not copied, so the new table keeps
                ' following its own DataSet's value for them. Only a table-specific override is
                ' carried over.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two equal cultures count as the
                ' same locale even when they are different objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level counterpart, so they are always
                ' copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores columns and data from the serialized state. Those
            ''' columns are new objects, so InitVars must rebind the typed fields by name, or every
            ''' column property would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the bound column, or Nothing on an instance built through the table-copying
            ''' constructor, which neither creates nor binds columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSettleIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqSettleID
                End Get
            End Property
            
            ''' <summary>
            ''' Follows the same binding rule as the other column properties: valid after InitClass
            ''' or InitVars, otherwise Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSubSettleIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqSubSettleID
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
