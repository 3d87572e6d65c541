' Defines typed DataTable classes nested in the DsProGenBo DataSet: a manual journal transaction
' table keyed by GLKey, and a settlement transaction table. Each column is created once in
' InitClass and kept in a field. InitVars re-reads those fields by name whenever the Columns
' collection is rebuilt by cloning or deserialization, so the typed column properties keep
' pointing at the live columns. Adding and removing rows goes through the base Rows collection,
' and the overridden OnRow hooks raise typed events after the base events. GetTypedTableSchema
' supplies the XML schema for serialization and adds the DataSet schema to the caller's set only
' when an identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class LorvoVexManualJournalTrnDataTable
        Inherits TypedTableBase(Of LorvoVexManualJournalTrnRow)
        
        ''' <summary>
        ''' The column accessors return the fields cached by InitClass for a new table or by
        ''' InitVars for a cloned or deserialized one. They do not look the column up by name on
        ''' each call, so a stale field would point at a column that no longer belongs to this
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutoPostFlagColumn() As DataColumn
            Get
                Return Me.columnAutoPostFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BCCColumn() As DataColumn
            Get
                Return Me.columnBCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows still holds rows in the Deleted state until changes are accepted, so they
                ' are included in this count.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexManualJournalTrnRow
            Get
                ' An index outside 0 to Count minus 1 throws. The cast succeeds because
                ' NewRowFromBuilder makes every row of this table a LorvoVexManualJournalTrnRow.
                Return CType(Me.Rows(index),LorvoVexManualJournalTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, each after the matching
        ''' base DataTable event has fired.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexManualJournalTrnRowChanging As LorvoVexManualJournalTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexManualJournalTrnRowChanged As LorvoVexManualJournalTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexManualJournalTrnRowDeleting As LorvoVexManualJournalTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexManualJournalTrnRowDeleted As LorvoVexManualJournalTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexManualJournalTrnRow(ByVal row As LorvoVexManualJournalTrnRow)
            ' The row should be a detached row from NewLorvoVexManualJournalTrnRow. A row that
            ' already belongs to a table is rejected by Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ' NewRow goes through NewRowFromBuilder, so the row is already typed and carries this
            ' table's schema, but it is still detached.
            Dim rowLorvoVexManualJournalTrnRow As LorvoVexManualJournalTrnRow = CType(Me.NewRow,LorvoVexManualJournalTrnRow)
            ' The array order must match the column order in InitClass, with GLKey at index 0 and
            ' KeyInBy at index 16. If either order changes, values land in the wrong columns or
            ' fail conversion, for example a Decimal Amount placed in a DateTime column.
            Dim columnValuesArray() As Object = New Object() {GLKey, JournalID, GLCode, qFundCode, qCurrencyCode, AccDate, Description, Amount, TrialBalanceRef, UnitPricingFlag, ApprovalStatus, AppDtTime, AppOrRejBy, AutoPostFlag, BCC, KeyInDate, KeyInBy}
            ' Each value is converted to its column's type here. A string longer than a column's
            ' MaxLength, such as a four-character qCurrencyCode against a limit of 3, is rejected
            ' at this point.
            rowLorvoVexManualJournalTrnRow.ItemArray = columnValuesArray
            ' Adding the row enforces the non-null rules and the unique GLKey. A duplicate or
            ' missing GLKey throws, and the row is not added.
            Me.Rows.Add(rowLorvoVexManualJournalTrnRow)
            Return rowLorvoVexManualJournalTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByGLKey(ByVal GLKey As String) As LorvoVexManualJournalTrnRow
            ' Find searches on the primary key, which Constraint1 in InitClass sets to GLKey. It
            ' returns Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {GLKey}),LorvoVexManualJournalTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance and copies the schema, but the
            ' new instance's column fields are still Nothing at that point.
            Dim cln As LorvoVexManualJournalTrnDataTable = CType(MyBase.Clone,LorvoVexManualJournalTrnDataTable)
            ' Rebinds the copy's column fields to its own columns. Without this, the typed
            ' accessors would return Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base Clone and Copy call this to get an instance of this typed subclass rather
            ' than a plain DataTable.
            Return New LorvoVexManualJournalTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each column is looked up by name. A name that is not present leaves its field
            ' Nothing without raising an error, so these names must match the ones in InitClass.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here fixes the ItemArray positions that
            ' AddLorvoVexManualJournalTrnRow depends on.
            Me.columnGLKey = New DataColumn("GLKey", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLKey)
            Me.columnJournalID = New DataColumn("JournalID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournalID)
            Me.columnGLCode = New DataColumn("GLCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnAccDate = New DataColumn("AccDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnDescription = New DataColumn("Description", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnAmount = New DataColumn("Amount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnTrialBalanceRef = New DataColumn("TrialBalanceRef", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrialBalanceRef)
            Me.columnUnitPricingFlag = New DataColumn("UnitPricingFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPricingFlag)
            Me.columnApprovalStatus = New DataColumn("ApprovalStatus", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalStatus)
            Me.columnAppDtTime = New DataColumn("AppDtTime", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppDtTime)
            Me.columnAppOrRejBy = New DataColumn("AppOrRejBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppOrRejBy)
            Me.columnAutoPostFlag = New DataColumn("AutoPostFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoPostFlag)
            Me.columnBCC = New DataColumn("BCC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCC)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True argument makes this unique constraint the table's primary key, which
            ' FindByGLKey relies on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnGLKey}, true))
            Me.columnGLKey.AllowDBNull = false
            Me.columnGLKey.Unique = true
            ' String lengths are capped per column. A GLKey of 20 characters, for example, is
            ' rejected because the limit is 19.
            Me.columnGLKey.MaxLength = 19
            ' JournalID is the only column that never has AllowDBNull set to false, so it alone
            ' may hold DBNull.
            Me.columnJournalID.MaxLength = 19
            Me.columnGLCode.AllowDBNull = false
            Me.columnGLCode.MaxLength = 30
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnAccDate.AllowDBNull = false
            Me.columnDescription.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, so Description and BCC have no practical length
            ' limit.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexManualJournalTrnRow() As LorvoVexManualJournalTrnRow
            ' Returns a detached row with column defaults. It is not part of the table until it is
            ' passed to AddLorvoVexManualJournalTrnRow.
            Return CType(Me.NewRow,LorvoVexManualJournalTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this for every row it creates, including rows loaded from data. This
            ' is what makes the typed casts elsewhere safe.
            Return New LorvoVexManualJournalTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type to use when it builds typed row arrays.
            Return GetType(LorvoVexManualJournalTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' Base RowChanged handlers run before the typed LorvoVexManualJournalTrnRowChanged
            ' handlers.
            MyBase.OnRowChanged(e)
            RaiseEvent LorvoVexManualJournalTrnRowChanged(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Typed Changing handlers run after the base RowChanging handlers and before the
            ' change is committed.
            RaiseEvent LorvoVexManualJournalTrnRowChanging(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' By this point the row is in the Deleted state, so a handler that reads its current
            ' column values gets an exception.
            RaiseEvent LorvoVexManualJournalTrnRowDeleted(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LorvoVexManualJournalTrnRowDeleting(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexManualJournalTrnRow(ByVal row As LorvoVexManualJournalTrnRow)
            ' Rows.Remove drops the row at once and records no pending deletion, unlike calling
            ' Delete on the row. A later update through a data adapter therefore will not see it
            ' as deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type whose sequence is any number of XML Schema elements followed
            ' by at least one diffgram element, both processed laxly.
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is created only to read its Namespace and its serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            ' The fixed namespace and tableTypeName attributes let a reader match this type to
            ' this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexManualJournalTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds schemas for this target namespace, each one is compared
            ' byte for byte to avoid adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once, then compared against every candidate
                    ' written into s2.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' s2 is truncated for each candidate so that leftover bytes from the
                        ' previous schema cannot affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be identical, so they are skipped
                        ' without comparing bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together and stop at the first unequal byte or
                            ' at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already registered and the type is returned without adding
                            ' it again.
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
            ' Reached when the namespace is absent or no registered schema matched byte for byte,
            ' so the DataSet schema is added before returning.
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
        Inherits TypedTableBase(Of LorvoVexSettlementTrnRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' InitClass runs between BeginInit and EndInit, so the table's initialization is
            ' completed only at EndInit.
            MyBase.New
            Me.TableName = "LorvoVexSettlementTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Only the table's settings are copied here, not its columns or rows.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the parent
            ' DataSet, so values the table inherits from the DataSet stay inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, "en-US" on both the table
            ' and the DataSet compares equal, and Locale is left unset.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then rebinds the cached column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSettleIDColumn() As DataColumn
            Get
                ' Returns the cached column field, which is set by InitClass or InitVars.
                Return Me.columnqSettleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSubSettleIDColumn() As DataColumn
            Get
                ' Like qSettleIDColumn, this returns the cached field rather than looking the
                ' column up by name.
                Return Me.columnqSubSettleID
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
