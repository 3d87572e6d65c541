' Two typed DataTable classes nested in the DsProGenBo DataSet are declared here. The first gives
' a daily trial balance table eleven typed columns with a unique key over date and GL code. It
' builds typed rows and relays the base row events as typed events. It also publishes an XML
' schema type that merges the DataSet schema into a caller's schema set. The second table declares
' no columns, but has the same constructor, indexer, add, remove, clone and event plumbing.
' InitClass builds columns at construction, and InitVars rebinds the column fields to columns that
' already exist after a clone or deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable
        Inherits TypedTableBase(Of pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
        
        ''' <summary>
        ''' Rebinds each column field by looking its name up in the existing Columns collection, so
        ''' it must run only after those columns exist. A name absent from the collection leaves its
        ''' field Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTBDate = MyBase.Columns("TBDate")
            Me.columnGLCode = MyBase.Columns("GLCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnShortGL = MyBase.Columns("ShortGL")
            Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
            Me.columnDebitAmt = MyBase.Columns("DebitAmt")
            Me.columnCreditAmt = MyBase.Columns("CreditAmt")
            Me.columnBCC = MyBase.Columns("BCC")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnTotAmt = MyBase.Columns("TotAmt")
        End Sub
        
        ''' <summary>
        ''' Creates the eleven columns as element-mapped Date, String and Decimal columns, adds them
        ''' in a fixed order, and then applies the key, null and length rules below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTBDate = New DataColumn("TBDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBDate)
            Me.columnGLCode = New DataColumn("GLCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnShortGL = New DataColumn("ShortGL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortGL)
            Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnDebitAmt = New DataColumn("DebitAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebitAmt)
            Me.columnCreditAmt = New DataColumn("CreditAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditAmt)
            Me.columnBCC = New DataColumn("BCC", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCC)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnTotAmt = New DataColumn("TotAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotAmt)
            ' The final True makes this two-column unique constraint the table's primary key.
            ' While constraints are enforced, two rows with the same TBDate and the GLCode "1000"
            ' are rejected, but the same GLCode on another date is accepted.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnTBDate, Me.columnGLCode}, true))
            ' Every column except TotAmt refuses DBNull, so a row needs real values in all ten
            ' before it can be added.
            Me.columnTBDate.AllowDBNull = false
            Me.columnGLCode.AllowDBNull = false
            ' MaxLength limits string length, and assigning a longer string raises an error.
            ' GLCode allows at most 30 characters, so a 31-character code is refused.
            Me.columnGLCode.MaxLength = 30
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnShortGL.AllowDBNull = false
            Me.columnShortGL.MaxLength = 6
            Me.columnqAssetAccType.AllowDBNull = false
            Me.columnqAssetAccType.MaxLength = 3
            Me.columnDebitAmt.AllowDBNull = false
            Me.columnCreditAmt.AllowDBNull = false
            Me.columnBCC.AllowDBNull = false
            ' Int32.MaxValue puts no practical limit on BCC's length.
            Me.columnBCC.MaxLength = 2147483647
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            ' TotAmt is the only column left nullable and is marked read-only, so an attached row
            ' rejects edits to it with ReadOnlyException.
            Me.columnTotAmt.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow() As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
            ' NewRow goes through NewRowFromBuilder, so this cast always succeeds. The row stays
            ' detached until it is passed to Rows.Add.
            Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow and row loading call this factory. Returning the typed row here is
            ' what lets every cast to pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow in this
            ' class succeed.
            Return New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type to use when it builds row arrays.
            Return GetType(pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so ordinary RowChanged handlers see the change before the
            ' typed event. The typed event is raised only when its backing delegate is
            ' non-Nothing, meaning it has subscribers. e.Action is passed through unchanged.
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChanged(Me, New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change is applied, and an exception thrown by a typed handler
            ' propagates to the code making the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChanging(Me, New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after a row is deleted, with the same base-first order and subscriber check
            ' as the other relays.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before a deletion, so a handler sees the row while it still holds its values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
            ' Rows.Remove takes the row out of the table outright instead of marking it Deleted,
            ' so it will not show up as a pending deletion.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type used to serialize this table. Its sequence allows any
            ' number of lax elements from the XML Schema namespace followed by one diffgram
            ' element. Two fixed attributes carry the DataSet namespace and this table's type
            ' name.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds schemas for the DataSet's target namespace, each one is
            ' serialized and compared byte for byte with the DataSet schema. An identical match
            ' returns the type without adding anything, which keeps a duplicate schema out of the
            ' set.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clears s2 so each candidate schema is written into an empty stream,
                        ' leaving no bytes from the previous candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ cannot match, so the byte
                        ' comparison is skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together until the first differing byte or
                            ' until s1 ends. Because the lengths are equal, s2 ends at the same
                            ' point.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. With two 5-byte
                            ' streams that differ at the fourth byte, the loop stops at position 3
                            ' rather than 5, and the next candidate is tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return on a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This point is reached when the namespace is absent from the set or no existing
            ' schema for it matched byte for byte, and the DataSet schema is then added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_SYSAccCheckingToolDataTable
        Inherits TypedTableBase(Of sp_SYSAccCheckingToolRow)
        
        ''' <summary>
        ''' Names the table and calls InitClass between BeginInit and EndInit. InitClass adds
        ''' nothing for this table, so a new table starts with no columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_SYSAccCheckingTool"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table. CaseSensitive, Locale and Namespace
        ''' are copied only when they differ from the owning DataSet's values, so table.DataSet must
        ''' not be Nothing. Columns and rows are not copied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names rather than by object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the table from serialized data, and InitVars then rebinds
        ''' the column fields, of which this table has none.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Reports Rows.Count. The Browsable(false) attribute hides it from property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_SYSAccCheckingToolRow
            Get
                ' An index outside 0 to Count-1 raises the error from Rows.
                Return CType(Me.Rows(index),sp_SYSAccCheckingToolRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events are raised only by the On... overrides below, each carrying the
        ''' row already cast to sp_SYSAccCheckingToolRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SYSAccCheckingToolRowChanging As sp_SYSAccCheckingToolRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SYSAccCheckingToolRowChanged As sp_SYSAccCheckingToolRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SYSAccCheckingToolRowDeleting As sp_SYSAccCheckingToolRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SYSAccCheckingToolRowDeleted As sp_SYSAccCheckingToolRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_SYSAccCheckingToolRow(ByVal row As sp_SYSAccCheckingToolRow)
            ' The row should come from this table's own NewRow, since Rows.Add refuses a row that
            ' belongs to another table.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_SYSAccCheckingToolRow() As sp_SYSAccCheckingToolRow
            ' The empty ItemArray sets no column values, which matches the table having no
            ' columns. The new row is added at once and returned.
            Dim rowsp_SYSAccCheckingToolRow As sp_SYSAccCheckingToolRow = CType(Me.NewRow,sp_SYSAccCheckingToolRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowsp_SYSAccCheckingToolRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_SYSAccCheckingToolRow)
            Return rowsp_SYSAccCheckingToolRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema through CreateInstance, so the cast holds. InitVars
            ' then rebinds the clone's column fields.
            Dim cln As sp_SYSAccCheckingToolDataTable = CType(MyBase.Clone,sp_SYSAccCheckingToolDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning the typed class here is what makes the cast in Clone valid.
            Return New sp_SYSAccCheckingToolDataTable()
        End Function
        
        ''' <summary>
        ''' Empty because this table declares no column fields to rebind.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Empty, so this table gets no columns or constraints at construction.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_SYSAccCheckingToolRow() As sp_SYSAccCheckingToolRow
            ' The row is detached and must be added with Addsp_SYSAccCheckingToolRow or Rows.Add.
            Return CType(Me.NewRow,sp_SYSAccCheckingToolRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Factory the base NewRow calls, which makes the typed casts in this class valid.
            Return New sp_SYSAccCheckingToolRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type to use when it builds row arrays.
            Return GetType(sp_SYSAccCheckingToolRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handlers run first, and then the typed event is raised only if it has
            ' subscribers.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_SYSAccCheckingToolRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_SYSAccCheckingToolRowChanged(Me, New sp_SYSAccCheckingToolRowChangeEvent(CType(e.Row,sp_SYSAccCheckingToolRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' A typed handler runs before the change is applied, and any exception it throws
            ' reaches the caller.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_SYSAccCheckingToolRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_SYSAccCheckingToolRowChanging(Me, New sp_SYSAccCheckingToolRowChangeEvent(CType(e.Row,sp_SYSAccCheckingToolRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after deletion, with the same base-first order and subscriber check.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_SYSAccCheckingToolRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_SYSAccCheckingToolRowDeleted(Me, New sp_SYSAccCheckingToolRowChangeEvent(CType(e.Row,sp_SYSAccCheckingToolRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before a deletion, so a handler sees the row while it still holds its values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_SYSAccCheckingToolRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_SYSAccCheckingToolRowDeleting(Me, New sp_SYSAccCheckingToolRowChangeEvent(CType(e.Row,sp_SYSAccCheckingToolRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_SYSAccCheckingToolRow(ByVal row As sp_SYSAccCheckingToolRow)
            ' The row leaves the table immediately, not as a Deleted row awaiting acceptance.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
