' Defines typed ADO.NET tables inside the DsProGenBo data set: a journal table whose seventeen
' columns are created, constrained and keyed on GLKey, and the start of a settlement table with
' its column fields, constructors and first column accessors. Each table caches its DataColumn
' objects in fields. InitClass creates them, and InitVars finds them again by name after the
' journal table is cloned or the settlement table is deserialized. The accessors, typed add
' methods and event wrappers all go through these fields. Journal rows enter through the typed add
' methods and are found by GLKey through the primary key. Each journal row change raises the base
' DataTable event before its typed event. GetTypedTableSchema supplies the journal table's XML
' schema and adds the data set's schema to a schema set only when no matching copy is found there.
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_Transaction
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexManualJournalTrnDataTable
            Inherits TypedTableBase(Of LorvoVexManualJournalTrnRow)
            
            ''' <summary>
            ''' The column fields cache the table's DataColumn objects so the accessors need no name
            ''' lookups. InitClass fills them, and InitVars must point them at the current columns
            ''' whenever the Columns collection is rebuilt.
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
            ''' The typed events pass the row as LorvoVexManualJournalTrnRow and are raised after the
            ''' matching base DataTable event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowChanging As LorvoVexManualJournalTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowChanged As LorvoVexManualJournalTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowDeleting As LorvoVexManualJournalTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowDeleted As LorvoVexManualJournalTrnRowChangeEventHandler
            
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
            ''' Rows.Count includes rows marked Deleted but not yet accepted, so it can exceed the
            ''' number of rows whose current values can be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes the Rows collection by position, where an index outside 0 to Count-1 throws.
            ''' The cast holds because NewRowFromBuilder makes every row of the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexManualJournalTrnRow
                Get
                    Return CType(Me.Rows(index),LorvoVexManualJournalTrnRow)
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddLorvoVexManualJournalTrnRow(ByVal row As LorvoVexManualJournalTrnRow)
                ' The row must come from this table's NewLorvoVexManualJournalTrnRow. A row already
                ' in a table is rejected.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from values in column order and adds it in one step. A duplicate GLKey,
            ''' or a string longer than its column's MaxLength such as a four-character currency
            ''' code, makes the call throw with no row added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddLorvoVexManualJournalTrnRow( _
                        ByVal GLKey As String,  _
                        ByVal JournalID As String,  _
                        ByVal GLCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qCurrencyCode As String,  _
                        ByVal AccDate As Date,  _
                        ByVal Description As String,  _
                        ByVal Amount As Decimal,  _
                        ByVal TrialBalanceRef As String,  _
                        ByVal UnitPricingFlag As Short,  _
                        ByVal ApprovalStatus As String,  _
                        ByVal AppDtTime As Date,  _
                        ByVal AppOrRejBy As String,  _
                        ByVal AutoPostFlag As Short,  _
                        ByVal BCC As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As LorvoVexManualJournalTrnRow
                Dim rowLorvoVexManualJournalTrnRow As LorvoVexManualJournalTrnRow = CType(Me.NewRow,LorvoVexManualJournalTrnRow)
                ' ItemArray assigns by position, so this order must match the order in which
                ' InitClass adds the columns. For example, Amount is the eighth value and lands in
                ' the eighth column, Amount.
                Dim columnValuesArray() As Object = New Object() {GLKey, JournalID, GLCode, qFundCode, qCurrencyCode, AccDate, Description, Amount, TrialBalanceRef, UnitPricingFlag, ApprovalStatus, AppDtTime, AppOrRejBy, AutoPostFlag, BCC, KeyInDate, KeyInBy}
                ' The detached row checks each value's type and length as ItemArray is set, so a
                ' bad value fails here, before the row joins the table.
                rowLorvoVexManualJournalTrnRow.ItemArray = columnValuesArray
                ' Rows.Add enforces the GLKey primary key and the AllowDBNull rules; JournalID is
                ' the only column in this table that may stay null.
                Me.Rows.Add(rowLorvoVexManualJournalTrnRow)
                Return rowLorvoVexManualJournalTrnRow
            End Function
            
            ''' <summary>
            ''' Rows.Find uses the primary key set up in InitClass, so this is a keyed lookup on
            ''' GLKey; it returns Nothing when no row has that key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByGLKey(ByVal GLKey As String) As LorvoVexManualJournalTrnRow
                Return CType(Me.Rows.Find(New Object() {GLKey}),LorvoVexManualJournalTrnRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema onto the instance made by CreateInstance, which is
            ''' why the cast succeeds. InitVars then re-reads the fields by name so they refer to
            ''' columns in the clone's own Columns collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As LorvoVexManualJournalTrnDataTable = CType(MyBase.Clone,LorvoVexManualJournalTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable.Clone and Copy create the new table through this override, so their
            ''' results are of this typed class rather than a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New LorvoVexManualJournalTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name. A name missing from Columns leaves its field Nothing,
            ''' and the matching accessor then returns Nothing, so these names must match the ones
            ''' used in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
            ''' Builds the schema in two steps. First come seventeen columns in the fixed order that
            ''' the value-array add relies on, then the GLKey key and the per-column null and length
            ''' rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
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
                ' The final true makes this constraint the primary key, which Rows.Find in
                ' FindByGLKey needs; adding a second row with an existing GLKey then throws
                ' ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnGLKey}, true))
                Me.columnGLKey.AllowDBNull = false
                Me.columnGLKey.Unique = true
                ' MaxLength applies to string values as they are assigned; a longer string is
                ' rejected with an exception, not truncated.
                Me.columnGLKey.MaxLength = 19
                ' JournalID gets a length limit but no AllowDBNull setting, so it keeps the
                ' default that allows DBNull.
                Me.columnJournalID.MaxLength = 19
                Me.columnGLCode.AllowDBNull = false
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                ' qCurrencyCode holds at most three characters.
                Me.columnqCurrencyCode.MaxLength = 3
                ' The Date, Decimal and Short columns take no MaxLength; they are only marked as
                ' required.
                Me.columnAccDate.AllowDBNull = false
                Me.columnDescription.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Description, and BCC below, have no practical
                ' length limit.
                Me.columnDescription.MaxLength = 2147483647
                Me.columnAmount.AllowDBNull = false
                Me.columnTrialBalanceRef.AllowDBNull = false
                Me.columnTrialBalanceRef.MaxLength = 20
                Me.columnUnitPricingFlag.AllowDBNull = false
                Me.columnApprovalStatus.AllowDBNull = false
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
            ''' Returns a detached row with this table's schema. It is not in Rows until passed to
            ''' AddLorvoVexManualJournalTrnRow, and every required column must be set first or the
            ''' add throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewLorvoVexManualJournalTrnRow() As LorvoVexManualJournalTrnRow
                Return CType(Me.NewRow,LorvoVexManualJournalTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes NewRow, and every row the table creates, a LorvoVexManualJournalTrnRow, which
                ' the casts in this class rely on.
                Return New LorvoVexManualJournalTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which class its rows are, matching the class that
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LorvoVexManualJournalTrnRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so untyped RowChanged handlers run, then raises the typed
            ''' event. The cast is valid because every row of this table is of the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' LorvoVexManualJournalTrnRowChangedEvent is the delegate field Visual Basic keeps
                ' behind the event. Testing it skips building event arguments when no handler is
                ' attached.
                If (Not (Me.LorvoVexManualJournalTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexManualJournalTrnRowChanged(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed. An exception thrown from a base or typed handler
            ''' propagates out of the change and stops it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexManualJournalTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexManualJournalTrnRowChanging(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By now the row is marked Deleted, or Detached if it had only just been added, so its
            ''' current values can no longer be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexManualJournalTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexManualJournalTrnRowDeleted(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs when Delete is called, before the row's state changes, so handlers can still
            ''' read its current values here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexManualJournalTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexManualJournalTrnRowDeleting(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once. The row is detached
            ''' rather than kept as a pending deletion, unlike calling the row's own Delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveLorvoVexManualJournalTrnRow(ByVal row As LorvoVexManualJournalTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the journal table for XML serialization as an open sequence of schema and
            ''' diffgram content. It also makes sure the data set's schema is present in xs exactly
            ''' once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First particle: zero to unbounded elements from the XML Schema namespace
                ' (Decimal.MaxValue stands for unbounded), so an inline schema may come before the
                ' data.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second particle: at least one element from the diffgram namespace, which carries
                ' the rows; Lax validates them only where a schema for them is known.
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the data set's namespace and the table class
                ' name, so serialized content can be matched back to this table type.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexManualJournalTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for the data set's namespace, each one is written
                ' out and compared byte by byte with the data set's schema in s1. A match means
                ' nothing is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate so it holds only that schema's
                            ' bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only outputs of equal length are compared; a 1200-byte schema
                            ' against a 1180-byte one moves straight on to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step while their bytes agree, stopping at
                                ' the end of s1 or just after the first differing byte. For
                                ' 100-byte outputs that differ at the tenth byte, the loop stops
                                ' with Position 10.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so type is returned
                                ' and xs is left unchanged. In the example above, Position 10
                                ' falls short of 100 and the next candidate is tried.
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
                ' Reached when xs had no schema for the namespace or none of them matched, so the
                ' data set's schema is added before returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexSettlementTrnDataTable
            Inherits TypedTableBase(Of LorvoVexSettlementTrnRow)
            
            ''' <summary>
            ''' Same pattern as the journal table: each field caches one settlement column so the
            ''' accessors avoid name lookups.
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
            ''' Sets the table name, then runs InitClass between BeginInit and EndInit so the table
            ''' is marked as initializing while its columns and constraints are added.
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
            ''' Copies naming and settings from an untyped table but adds no columns. The table must
            ''' belong to a DataSet, because table.DataSet is read and a table without one causes a
            ''' NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its data set's value. Values that are only inherited are left unset
                ' here, so they keep following whichever data set this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two cultures with the same name
                ' count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without comparing them to the data set.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Serialization constructor: the base rebuilds the table from info, and InitVars then
            ''' points the column fields at the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The accessors return the cached fields, which are Nothing until InitClass or
            ''' InitVars has run.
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
        
    End Class
    
End Namespace
