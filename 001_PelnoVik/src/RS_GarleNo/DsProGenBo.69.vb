' Holds part of a typed DataSet. It defines a table of manual journal transactions and the start
' of a settlement transaction table. InitClass builds the journal table's columns and constraints,
' and InitVars re-reads those column fields by name after Clone or deserialization.
' NewRowFromBuilder makes every NewRow call return the typed row class, which the Add, New and
' indexer casts rely on. The overridden row event hooks forward base notifications to typed
' events. GetTypedTableSchema publishes a wrapper XML type and merges the DataSet schema into a
' schema set, unless an identical copy is already there.
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexManualJournalTrnDataTable
            Inherits TypedTableBase(Of LorvoVexManualJournalTrnRow)
            
            ''' <summary>
            ''' Returns the column field that InitClass sets at construction or InitVars sets after
            ''' Clone or deserialization. The column is Short-typed and may not hold DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AutoPostFlagColumn() As DataColumn
                Get
                    Return Me.columnAutoPostFlag
                End Get
            End Property
            
            ''' <summary>
            ''' BCC is a required string column whose MaxLength is Integer.MaxValue, so in practice
            ''' it has no length limit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate is a required Date column, and the positional
            ''' AddLorvoVexManualJournalTrnRow overload fills it from its sixteenth argument.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInBy is the last column added in InitClass. It is required and limited to 20
            ''' characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted. Browsable(false) keeps it out of designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' An index outside 0 to Count - 1 fails inside Rows(index). The cast always succeeds
            ''' because NewRowFromBuilder creates every row of this table as the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexManualJournalTrnRow
                Get
                    Return CType(Me.Rows(index),LorvoVexManualJournalTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow overrides below, each after the
            ''' matching base handler has run. Changing and Deleting fire before the edit is
            ''' applied; Changed and Deleted fire after it.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowChanging As LorvoVexManualJournalTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowChanged As LorvoVexManualJournalTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowDeleting As LorvoVexManualJournalTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexManualJournalTrnRowDeleted As LorvoVexManualJournalTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already be attached. On add,
            ''' a duplicate or null GLKey is rejected by the constraints that InitClass set up.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexManualJournalTrnRow(ByVal row As LorvoVexManualJournalTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The arguments follow the exact column order that InitClass used, because ItemArray
            ''' assigns values by position. For example, the fourteenth value, AutoPostFlag, lands
            ''' in the fourteenth column, so reordering columns would silently shift data between
            ''' fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow gives a detached row that already holds the table's defaults. It is only
                ' stored once Rows.Add runs.
                Dim rowLorvoVexManualJournalTrnRow As LorvoVexManualJournalTrnRow = CType(Me.NewRow,LorvoVexManualJournalTrnRow)
                ' Boxes the arguments in column order. Date and Decimal values are stored as-is,
                ' and Short flags keep their width.
                Dim columnValuesArray() As Object = New Object() {GLKey, JournalID, GLCode, qFundCode, qCurrencyCode, AccDate, Description, Amount, TrialBalanceRef, UnitPricingFlag, ApprovalStatus, AppDtTime, AppOrRejBy, AutoPostFlag, BCC, KeyInDate, KeyInBy}
                ' Setting ItemArray on the detached row checks each value against its column's
                ' type and MaxLength. For example, a four-character qCurrencyCode fails here,
                ' before the row is ever added.
                rowLorvoVexManualJournalTrnRow.ItemArray = columnValuesArray
                ' Adding the row enforces AllowDBNull and the GLKey unique and primary key
                ' constraint. If this throws, the row stays detached and the table is unchanged.
                Me.Rows.Add(rowLorvoVexManualJournalTrnRow)
                Return rowLorvoVexManualJournalTrnRow
            End Function
            
            ''' <summary>
            ''' Rows.Find works only because InitClass made GLKey the primary key. FindByGLKey("K1")
            ''' returns the row whose GLKey is "K1", or Nothing when no row has that key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByGLKey(ByVal GLKey As String) As LorvoVexManualJournalTrnRow
                Return CType(Me.Rows.Find(New Object() {GLKey}),LorvoVexManualJournalTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema without data, and it builds the new object
                ' through CreateInstance, so this cast to the typed table holds.
                Dim cln As LorvoVexManualJournalTrnDataTable = CType(MyBase.Clone,LorvoVexManualJournalTrnDataTable)
                ' The clone's column fields start unset. Without InitVars, each Column property on
                ' the copy would return Nothing even though the columns exist.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Gives the base class a fresh typed instance; Clone and the framework's copying
                ' logic depend on this.
                Return New LorvoVexManualJournalTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field by name from the existing Columns collection. If a column
            ''' with that name is absent, the DataColumnCollection indexer yields Nothing for that
            ''' field, so renamed columns must be changed here and in InitClass together.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' Creates the seventeen columns in a fixed order. That order defines the positions
            ''' that ItemArray in AddLorvoVexManualJournalTrnRow depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' Passing True makes GLKey the table's primary key, which FindByGLKey needs. The
                ' next two lines restate the non-null and unique rules on the column itself.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnGLKey}, true))
                Me.columnGLKey.AllowDBNull = false
                Me.columnGLKey.Unique = true
                ' MaxLength counts characters. For example, a 20-character GLKey is rejected,
                ' while one of 19 or fewer characters is accepted.
                Me.columnGLKey.MaxLength = 19
                ' JournalID sets no AllowDBNull rule, so it is the only column of the seventeen
                ' that may be left null.
                Me.columnJournalID.MaxLength = 19
                Me.columnGLCode.AllowDBNull = false
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                ' Currency codes are capped at three characters.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnAccDate.AllowDBNull = false
                Me.columnDescription.AllowDBNull = false
                ' Integer.MaxValue lifts the length limit, so any description length is accepted.
                Me.columnDescription.MaxLength = 2147483647
                Me.columnAmount.AllowDBNull = false
                Me.columnTrialBalanceRef.AllowDBNull = false
                Me.columnTrialBalanceRef.MaxLength = 20
                Me.columnUnitPricingFlag.AllowDBNull = false
                Me.columnApprovalStatus.AllowDBNull = false
                ' ApprovalStatus allows at most five characters.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexManualJournalTrnRow() As LorvoVexManualJournalTrnRow
                ' Returns a detached typed row with column defaults. It must be passed to
                ' AddLorvoVexManualJournalTrnRow, or added to Rows another way, before the table
                ' holds it.
                Return CType(Me.NewRow,LorvoVexManualJournalTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This makes NewRow produce the typed row class. The casts in
                ' AddLorvoVexManualJournalTrnRow and NewLorvoVexManualJournalTrnRow rely on it.
                Return New LorvoVexManualJournalTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row class this table produces, so row arrays created
                ' by the framework have the typed element type.
                Return GetType(LorvoVexManualJournalTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Calling the base first lets plain RowChanged subscribers run before typed
                ' subscribers. The null check skips building the event arguments when nothing is
                ' attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexManualJournalTrnRowChangedEvent) Is Nothing) Then
                    ' e.Action passes through unchanged, so handlers see the DataRowAction the
                    ' base reported, for example Add or Change.
                    RaiseEvent LorvoVexManualJournalTrnRowChanged(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is committed, so an exception thrown by a typed handler
                ' here stops the edit.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexManualJournalTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexManualJournalTrnRowChanging(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this fires, the row is in the Deleted state, so handlers that read
                ' its values must ask for the Original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexManualJournalTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexManualJournalTrnRowDeleted(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the delete is applied, which lets handlers inspect the row's
                ' current values or abort by throwing.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexManualJournalTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexManualJournalTrnRowDeleting(Me, New LorvoVexManualJournalTrnRowChangeEvent(CType(e.Row,LorvoVexManualJournalTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexManualJournalTrnRow(ByVal row As LorvoVexManualJournalTrnRow)
                ' Rows.Remove deletes the row and accepts the change at once, so unlike row.Delete
                ' it leaves no Deleted row for RejectChanges to restore.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds an XML complex type that wraps this table for serialization. It holds an open
            ''' sequence of XSD elements followed by a diffgram element, plus fixed attributes
            ''' naming the DataSet namespace and this table's type. As a side effect, it adds the
            ''' DataSet schema to xs unless an identical schema is already present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema part appear any
                ' number of times, including not at all.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram part must appear once. MaxOccurs keeps its default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexManualJournalTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The same schema is compared below against what xs already holds for its target
                ' namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison only runs when xs already has schemas under this target namespace.
                ' Otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once. Each candidate from the set is
                        ' rewritten into s2 after s2 is truncated to zero length.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing stream lengths first skips the byte loop for candidates
                            ' that cannot match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step while bytes agree. For example, two
                                ' identical 500-byte schemas end with s1.Position equal to 500,
                                ' which equals its Length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The type is returned
                                ' without adding a duplicate schema to xs.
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
                ' Reached when the namespace was absent or no candidate matched, so the DataSet
                ' schema is registered in xs.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before the columns are built, so the table is named during
                ' setup.
                MyBase.New
                Me.TableName = "LorvoVexSettlementTrn"
                ' BeginInit and EndInit put the table in initialization mode while InitClass
                ' defines its columns and constraints.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Settings are copied only where they differ from the owning DataSet, so values
                ' the table merely inherits stay inherited rather than fixed.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, which avoids reference comparison
                ' between CultureInfo instances.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base deserialization constructor restores the columns from info. InitVars
                ' then binds the column fields to them, because InitClass does not run on this
                ' path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSettleIDColumn() As DataColumn
                Get
                    ' Returns the qSettleID column field used for indexed access to settlement
                    ' rows.
                    Return Me.columnqSettleID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSubSettleIDColumn() As DataColumn
                Get
                    ' Returns the qSubSettleID column field for the settlement table.
                    Return Me.columnqSubSettleID
                End Get
            End Property
            
            
            
            
            
        End Class
        
    End Class
    
End Namespace
