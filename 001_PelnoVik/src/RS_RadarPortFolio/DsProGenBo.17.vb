' Defines part of a typed ADO.NET DataSet, DsProGenBo, with two strongly typed tables: a
' settlement transaction table, of which only its column fields, constructors and two column
' accessors appear here, and a manual journal transaction table shown in full. The journal table
' builds its seventeen columns and their constraints in InitClass. InitVars rebinds the column
' fields to columns found by name, which Clone and the settlement table's serialization
' constructor rely on because those paths yield columns the fields do not yet reference. Rows are
' made through NewRowFromBuilder so they are the typed row class, and the four row events are
' re-raised as typed events after the base handlers run. GetTypedTableSchema describes the table
' for XML and adds the dataset schema to the shared schema set only when no byte-identical copy is
' already registered.
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexSettlementTrnDataTable
            Inherits TypedTableBase(Of LorvoVexSettlementTrnRow)
            
            ''' <summary>
            ''' Each column field caches the DataColumn of the same name so the typed accessors
            ''' avoid a lookup by name; a field is Nothing until the table's setup or InitVars
            ''' assigns it.
            ''' </summary>
            Private columnqSettleID As DataColumn
            
            Private columnqSubSettleID As DataColumn
            
            Private columnSettleDate As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnRevDate As DataColumn
            
            Private columnqEventTrxID As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnqPaymentModeID As DataColumn
            
            Private columnSettleBankAcc As DataColumn
            
            Private columnBankedAmt As DataColumn
            
            Private columnBankGL As DataColumn
            
            Private columnSettleAmt As DataColumn
            
            Private columnSettleGL As DataColumn
            
            Private columnFXGainsAmt As DataColumn
            
            Private columnFXGainsGL As DataColumn
            
            Private columnFCSettAmt As DataColumn
            
            Private columnFCSettGL As DataColumn
            
            Private columnFCSettCostAmt As DataColumn
            
            Private columnFCSettCostGL As DataColumn
            
            Private columnPaymentRef As DataColumn
            
            Private columnVoucherNo As DataColumn
            
            Private columnTrialBalanceRef As DataColumn
            
            Private columnBCC As DataColumn
            
            Private columnReversalFlag As DataColumn
            
            Private columnRoundAdj As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Fixes the table name. BeginInit and EndInit bracket InitClass so that the column and
            ''' constraint setup is applied as one initialization instead of step by step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexSettlementTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wraps an existing untyped table by copying its settings, but not its columns or
            ''' rows. The source table must belong to a dataset, since its DataSet is read with no
            ''' check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its dataset's value, so a table that merely inherits them keeps following
                ' whichever dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, not by reference, so two separate
                ' instances of the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no dataset-level default to compare with, so
                ' they are always copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base restores the serialized columns and rows, and InitVars then points the
            ''' column fields at those restored columns by name; without it the typed accessors
            ''' would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached field, so the result is Nothing if the columns were never bound.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qSettleIDColumn() As DataColumn
                Get
                    Return Me.columnqSettleID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qSubSettleIDColumn() As DataColumn
                Get
                    Return Me.columnqSubSettleID
                End Get
            End Property
            
        End Class
        
        Partial Public Class LorvoVexManualJournalTrnDataTable
            Inherits TypedTableBase(Of LorvoVexManualJournalTrnRow)
            
            ''' <summary>
            ''' The fields follow the same order in which InitClass adds the columns and in which
            ''' AddLorvoVexManualJournalTrnRow places its values; that order is what maps each
            ''' argument to its column.
            ''' </summary>
            Private columnGLKey As DataColumn
            
            Private columnJournalID As DataColumn
            
            Private columnGLCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnAmount As DataColumn
            
            Private columnTrialBalanceRef As DataColumn
            
            Private columnUnitPricingFlag As DataColumn
            
            Private columnApprovalStatus As DataColumn
            
            Private columnAppDtTime As DataColumn
            
            Private columnAppOrRejBy As DataColumn
            
            Private columnAutoPostFlag As DataColumn
            
            Private columnBCC As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Column accessors hand out the cached fields directly, which stay valid after Clone
            ''' only because Clone calls InitVars.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AutoPostFlagColumn() As DataColumn
                Get
                    Return Me.columnAutoPostFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Counts everything in Rows, which still holds rows marked Deleted until
            ''' AcceptChanges, so this can exceed the number of live rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes Rows and casts; an index outside 0 to Count - 1 throws from the Rows
            ''' collection. The cast holds for rows made through NewRow, because NewRowFromBuilder
            ''' only creates the typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexManualJournalTrnRow
                Get
                    Return CType(Me.Rows(index),LorvoVexManualJournalTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised from the On overrides below with
            ''' the row cast to the typed row class and the action passed through.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowChanging As LorvoVexManualJournalTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowChanged As LorvoVexManualJournalTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowDeleting As LorvoVexManualJournalTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowDeleted As LorvoVexManualJournalTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be a detached row from this table's NewRow; Rows.Add throws for a row
            ''' owned by another table, a row already added, a null in a non-null column or a GLKey
            ''' already present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddLorvoVexManualJournalTrnRow(ByVal row As LorvoVexManualJournalTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates and adds a row from one value per column, all seventeen required. The sixth
            ''' argument, AccDate, lands in the sixth column, AccDate, purely by position, so
            ''' reordering columns in InitClass would shift every value after the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddLorvoVexManualJournalTrnRow(ByVal GLKey As String, ByVal JournalID As String, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal AccDate As Date, ByVal Description As String, ByVal Amount As Decimal, ByVal TrialBalanceRef As String, ByVal UnitPricingFlag As Short, ByVal ApprovalStatus As String, ByVal AppDtTime As Date, ByVal AppOrRejBy As String, ByVal AutoPostFlag As Short, ByVal BCC As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexManualJournalTrnRow
                Dim rowLorvoVexManualJournalTrnRow As LorvoVexManualJournalTrnRow = CType(Me.NewRow,LorvoVexManualJournalTrnRow)
                ' Assigning ItemArray applies the column checks at once: a four-character
                ' qCurrencyCode against its limit of 3 is refused here, before the row reaches
                ' Rows.Add.
                Dim columnValuesArray() As Object = New Object() {GLKey, JournalID, GLCode, qFundCode, qCurrencyCode, AccDate, Description, Amount, TrialBalanceRef, UnitPricingFlag, ApprovalStatus, AppDtTime, AppOrRejBy, AutoPostFlag, BCC, KeyInDate, KeyInBy}
                rowLorvoVexManualJournalTrnRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLorvoVexManualJournalTrnRow)
                Return rowLorvoVexManualJournalTrnRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByGLKey(ByVal GLKey As String) As LorvoVexManualJournalTrnRow
                ' Find searches by the table's primary key, which Constraint1 establishes on
                ' GLKey; it returns Nothing when no row has that key.
                Return CType(Me.Rows.Find(New Object() {GLKey}),LorvoVexManualJournalTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but no rows, and obtains the new table through
                ' CreateInstance, so the cast succeeds; its column fields are unset until InitVars
                ' binds them.
                Dim cln As LorvoVexManualJournalTrnDataTable = CType(MyBase.Clone,LorvoVexManualJournalTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Gives the base copy operations an instance of this typed class rather than a
                ' plain DataTable, which is what lets Clone cast its result.
                Return New LorvoVexManualJournalTrnDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup by name yields Nothing for a missing column instead of failing, so a
                ' name changed in InitClass must be changed here too or the matching accessor
                ' silently returns Nothing.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Adds the columns in the order that ItemArray and the add overload depend on;
                ' none has an expression, and each maps to an XML element.
                Me.columnGLKey = New DataColumn("GLKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLKey)
                Me.columnJournalID = New DataColumn("JournalID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalID)
                Me.columnGLCode = New DataColumn("GLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnTrialBalanceRef = New DataColumn("TrialBalanceRef", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrialBalanceRef)
                Me.columnUnitPricingFlag = New DataColumn("UnitPricingFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitPricingFlag)
                Me.columnApprovalStatus = New DataColumn("ApprovalStatus", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnApprovalStatus)
                Me.columnAppDtTime = New DataColumn("AppDtTime", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAppDtTime)
                Me.columnAppOrRejBy = New DataColumn("AppOrRejBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAppOrRejBy)
                Me.columnAutoPostFlag = New DataColumn("AutoPostFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAutoPostFlag)
                Me.columnBCC = New DataColumn("BCC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes Constraint1 the primary key on GLKey, which FindByGLKey
                ' relies on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnGLKey}, True))
                ' Every column except JournalID is set non-null, so a new row needs values for all
                ' sixteen others before Rows.Add accepts it; JournalID alone may stay DBNull.
                Me.columnGLKey.AllowDBNull = False
                Me.columnGLKey.Unique = True
                ' MaxLength limits the length of string values, so a 20-character GLKey is refused
                ' against its limit of 19.
                Me.columnGLKey.MaxLength = 19
                Me.columnJournalID.MaxLength = 19
                Me.columnGLCode.AllowDBNull = False
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = False
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = False
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnAccDate.AllowDBNull = False
                Me.columnDescription.AllowDBNull = False
                ' Description and BCC take the largest Integer, which leaves their length in
                ' effect unbounded.
                Me.columnDescription.MaxLength = 2147483647
                Me.columnAmount.AllowDBNull = False
                Me.columnTrialBalanceRef.AllowDBNull = False
                Me.columnTrialBalanceRef.MaxLength = 20
                Me.columnUnitPricingFlag.AllowDBNull = False
                Me.columnApprovalStatus.AllowDBNull = False
                Me.columnApprovalStatus.MaxLength = 5
                Me.columnAppDtTime.AllowDBNull = False
                Me.columnAppOrRejBy.AllowDBNull = False
                Me.columnAppOrRejBy.MaxLength = 30
                Me.columnAutoPostFlag.AllowDBNull = False
                Me.columnBCC.AllowDBNull = False
                Me.columnBCC.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = False
                Me.columnKeyInBy.AllowDBNull = False
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewLorvoVexManualJournalTrnRow() As LorvoVexManualJournalTrnRow
                ' Returns a detached row with this table's schema; it is not in Rows until passed
                ' to AddLorvoVexManualJournalTrnRow.
                Return CType(Me.NewRow,LorvoVexManualJournalTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base calls this whenever it creates a row, which makes every row from NewRow
                ' the typed class.
                Return New LorvoVexManualJournalTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base, keeping it consistent with
                ' NewRowFromBuilder.
                Return GetType(LorvoVexManualJournalTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so subscribers to the plain RowChanged event see
                ' the change before the typed event fires.
                MyBase.OnRowChanged(e)
                RaiseEvent LorvoVexManualJournalTrnRowChanged(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Raised before the change takes effect, after the base RowChanging subscribers
                ' have run.
                RaiseEvent LorvoVexManualJournalTrnRowChanging(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' Raised after the row is marked deleted; its current values can no longer be
                ' read, so handlers must read the Original version.
                RaiseEvent LorvoVexManualJournalTrnRowDeleted(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Raised before the row is marked deleted, while its current values can still be
                ' read.
                RaiseEvent LorvoVexManualJournalTrnRowDeleting(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveLorvoVexManualJournalTrnRow(ByVal row As LorvoVexManualJournalTrnRow)
                ' Rows.Remove detaches the row at once, unlike calling Delete on the row, which
                ' marks it Deleted and keeps it in Rows until AcceptChanges.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table: a sequence of optional, repeatable XML
            ''' Schema content followed by one required diffgram element, plus fixed namespace and
            ''' tableTypeName attributes, and it makes sure the dataset's full schema is in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance supplies the namespace for the fixed attribute and the
                ' full dataset schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs of Decimal.MaxValue lets the inline schema part be
                ' absent or repeated without bound; Lax validates content only where a matching
                ' schema is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must occur once, since MinOccurs is 1 and MaxOccurs keeps
                ' its default.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed values mean any XML carrying these attributes must use exactly this
                ' namespace and table type name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexManualJournalTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole dataset schema is added to xs further down unless an equal schema is
                ' already registered under the same target namespace, so repeated calls do not
                ' register duplicate definitions.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written once to s1 and then compared as bytes
                        ' with each schema already registered under its target namespace.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so each registered schema is written from
                            ' the start and no bytes remain from the one before.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter; only equal-length
                            ' writes are checked byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first differing byte or at the end of s1.
                                ' For example, with two 4000-byte writes that differ at byte 10,
                                ' it stops with s1.Position at 11, not 4000, so the search goes on
                                ' to the next schema.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already present, so xs is left
                                    ' unchanged and only the type is returned.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit from the Try block, including the
                        ' early Return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema exists for the target namespace or none matched byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
