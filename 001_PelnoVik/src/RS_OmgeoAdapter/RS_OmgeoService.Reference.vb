' Defines strongly typed DataTable classes inside the DsProGenBo DataSet: a manual journal
' transaction table with seventeen fixed-position columns keyed by GLKey, and a settlement
' transaction table. Each table keeps typed column fields. InitClass fills them when the table is
' built from scratch, and InitVars fills them when the columns already exist after cloning or
' deserialization. The column properties, row helpers and key lookup all rely on those fields. Row
' change notifications are forwarded as typed events after the base DataTable handlers run. A
' shared schema method supplies the XML schema type for the table and adds the DataSet schema to
' the caller's set unless an identical copy is already there.
Imports System.IO
Imports System.Xml.Schema

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexManualJournalTrnDataTable
            Inherits TypedTableBase(Of LorvoVexManualJournalTrnRow)
            
            ''' <summary>
            ''' Column accessors return the fields that InitClass or InitVars bound. After a Clone
            ''' or deserialization they point at the right columns only because InitVars runs there.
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
                    ' Counts every entry in Rows, including rows marked Deleted that have not yet
                    ' been accepted, so it can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexManualJournalTrnRow
                Get
                    ' An index outside 0 to Count minus 1 throws. A Deleted row is returned as it
                    ' is, so reading its current values fails.
                    Return CType(Me.Rows(index),LorvoVexManualJournalTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of the base row event. Like the other three below, it is raised
            ''' only after the matching base handler has run and only when at least one handler is
            ''' attached.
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
                ' Rows.Add applies the table constraints here. A duplicate GLKey, or DBNull left
                ' in any required column of a row from NewLorvoVexManualJournalTrnRow, throws and
                ' the row stays detached.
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
                ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
                ' succeeds.
                Dim rowLorvoVexManualJournalTrnRow As LorvoVexManualJournalTrnRow = CType(Me.NewRow,LorvoVexManualJournalTrnRow)
                ' Values must follow the column order set in InitClass: GLKey at position 0,
                ' Description at 6, Amount at 7 and KeyInBy at 16, seventeen entries in all. A
                ' Nothing string is skipped by ItemArray and leaves that column DBNull, which
                ' Rows.Add then rejects for every column except JournalID.
                Dim columnValuesArray() As Object = New Object() {GLKey, JournalID, GLCode, qFundCode, qCurrencyCode, AccDate, Description, Amount, TrialBalanceRef, UnitPricingFlag, ApprovalStatus, AppDtTime, AppOrRejBy, AutoPostFlag, BCC, KeyInDate, KeyInBy}
                ' Assigning ItemArray converts and checks each value. A string longer than its
                ' column's MaxLength throws here before the row is added, for example a
                ' four-character qCurrencyCode against the limit of 3.
                rowLorvoVexManualJournalTrnRow.ItemArray = columnValuesArray
                ' Adding enforces the primary key on GLKey and the non-null rules. On failure
                ' nothing is added and the exception reaches the caller.
                Me.Rows.Add(rowLorvoVexManualJournalTrnRow)
                Return rowLorvoVexManualJournalTrnRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByGLKey(ByVal GLKey As String) As LorvoVexManualJournalTrnRow
                ' Uses the primary key that InitClass sets on GLKey and returns Nothing when no
                ' row matches. Key comparison follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {GLKey}),LorvoVexManualJournalTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into an instance made by CreateInstance.
                ' InitVars then rebinds the typed fields by name, so the clone's column properties
                ' refer to its own columns.
                Dim cln As LorvoVexManualJournalTrnDataTable = CType(MyBase.Clone,LorvoVexManualJournalTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base Clone and Copy create this typed table rather than a plain
                ' DataTable, which the cast in Clone depends on.
                Return New LorvoVexManualJournalTrnDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Binds each field by name to columns that already exist, as after cloning or
                ' deserialization. A name that is absent leaves its field Nothing, so these names
                ' must match those used in InitClass.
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
                ' The order in which columns are added fixes the ItemArray positions used by
                ' AddLorvoVexManualJournalTrnRow. Reordering or inserting a column here has to be
                ' mirrored in that array.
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
                ' The true argument makes GLKey the primary key. FindByGLKey needs it, and it
                ' rejects duplicate keys when rows are added.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnGLKey}, true))
                Me.columnGLKey.AllowDBNull = false
                Me.columnGLKey.Unique = true
                ' MaxLength is checked whenever a string is stored: a twenty-character GLKey is
                ' refused because the limit is 19.
                Me.columnGLKey.MaxLength = 19
                ' JournalID is the only column here not marked AllowDBNull false, so it alone may
                ' hold DBNull.
                Me.columnJournalID.MaxLength = 19
                Me.columnGLCode.AllowDBNull = false
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnAccDate.AllowDBNull = false
                Me.columnDescription.AllowDBNull = false
                ' Integer.MaxValue as MaxLength leaves Description without a practical length
                ' limit, and BCC below is set the same way.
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
                ' The new row stays detached until it is added. Required columns must be filled
                ' before it is passed to AddLorvoVexManualJournalTrnRow.
                Return CType(Me.NewRow,LorvoVexManualJournalTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this, so every row the table creates is a
                ' LorvoVexManualJournalTrnRow. The casts in NewLorvoVexManualJournalTrnRow, Item
                ' and the event overrides depend on that.
                Return New LorvoVexManualJournalTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row type it holds, so arrays of rows it builds have
                ' the typed element type.
                Return GetType(LorvoVexManualJournalTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event see the
                ' change before the typed one. The check on the implicit event field skips
                ' building arguments when no typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexManualJournalTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexManualJournalTrnRowChanged(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the proposed values are committed. An exception thrown by a handler
                ' propagates out of the assignment or Add that triggered it.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexManualJournalTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexManualJournalTrnRowChanging(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so handlers can read only its
                ' original version, not its current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexManualJournalTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexManualJournalTrnRowDeleted(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The row still holds its values here, so this is where a row about to be deleted
                ' can be inspected.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexManualJournalTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexManualJournalTrnRowDeleting(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexManualJournalTrnRow(ByVal row As LorvoVexManualJournalTrnRow)
                ' Rows.Remove takes the row out of the table entirely rather than marking it
                ' Deleted, so no pending deletion remains for a later update. Calling Delete on
                ' the row instead would keep it until AcceptChanges.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Builds the schema type used when the table is serialized to XML. It is a
                ' sequence that accepts XML Schema content followed by a diffgram, with fixed
                ' attributes naming the DataSet namespace and the table type.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DsProGenBo supplies both the namespace and the full schema, so the
                ' result does not depend on data in any existing instance.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 and Decimal.MaxValue as MaxOccurs let this element appear any number
                ' of times, including not at all. The diffgram element below must appear at least
                ' once.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates these elements only where a matching schema is
                ' available.
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexManualJournalTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added to xs only if no schema already there is
                ' byte-for-byte identical, so repeated calls do not register it twice.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Only schemas that share the DataSet schema's target namespace are
                        ' compared.
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncates the reused buffer before each write, so bytes from a
                            ' longer earlier schema cannot remain and skew the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different sizes cannot be identical, so the byte loop
                            ' runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams while their bytes agree. Stopping with s1
                                ' at its end means every byte matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already present, so the type is
                                    ' returned without adding dsSchema. The Finally block still
                                    ' closes both streams on this early exit.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs holds no schema for that namespace or none of them matches
                ' exactly.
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
                MyBase.New
                ' The table name is set before InitClass runs, and BeginInit and EndInit bracket
                ' InitClass as one initialization.
                Me.TableName = "LorvoVexSettlementTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies table-level settings from an existing table but no columns or rows. The
                ' comparisons below read table.DataSet, so the source table must belong to a
                ' DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its DataSet, so values it merely inherits stay inherited here too.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than as objects.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from serialized data, so its columns
                ' already exist. InitVars is called afterward instead of InitClass.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSettleIDColumn() As DataColumn
                Get
                    ' Returns the stored field directly. No lookup by column name happens on
                    ' access.
                    Return Me.columnqSettleID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSubSettleIDColumn() As DataColumn
                Get
                    Return Me.columnqSubSettleID
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
