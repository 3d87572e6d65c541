' Defines part of a typed DataSet with two typed tables. The first table keeps rows keyed by
' ValueDate, ExtFundCode and ExtStockCode, alongside three q-prefixed codes and a decimal ExtUFV.
' It offers typed add, find and remove calls, re-raises the base row notifications as typed
' events, and supplies an XML schema for serialization. The second table sets up its columns and
' exposes each one through a typed property. Both tables keep their DataColumn fields in step with
' the real Columns collection. InitClass fills those fields when a table is built new, and
' InitVars rebinds them by name after Clone or deserialization, so any rename has to be made in
' both places.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class BoAAAPHMTempTrnDataTable
        Inherits TypedTableBase(Of BoAAAPHMTempTrnRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting and OnRowDeleted below. Handlers receive the row already cast
        ''' to BoAAAPHMTempTrnRow, together with the DataRowAction taken from the base event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMTempTrnRowDeleting As BoAAAPHMTempTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMTempTrnRowDeleted As BoAAAPHMTempTrnRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAPHMTempTrnRow(ByVal row As BoAAAPHMTempTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAPHMTempTrnRow(ByVal ValueDate As Date, ByVal ExtFundCode As String, ByVal ExtStockCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qCPCode As String, ByVal ExtUFV As Decimal) As BoAAAPHMTempTrnRow
            Dim rowBoAAAPHMTempTrnRow As BoAAAPHMTempTrnRow = CType(Me.NewRow,BoAAAPHMTempTrnRow)
            ' The array is positional and must follow the column order built in InitClass:
            ' ValueDate, ExtFundCode, ExtStockCode, qFundCode, qStockCode, qCPCode, ExtUFV. If
            ' columns are reordered there and not here, values land in the wrong columns or fail
            ' type conversion.
            Dim columnValuesArray() As Object = New Object() {ValueDate, ExtFundCode, ExtStockCode, qFundCode, qStockCode, qCPCode, ExtUFV}
            ' Assigning ItemArray checks each value against its column, so a 16-character
            ' qFundCode breaks the 15-character MaxLength and throws before the row is ever added.
            rowBoAAAPHMTempTrnRow.ItemArray = columnValuesArray
            ' The row is only placed in Rows after every value is set, so the key and null checks
            ' run once on the complete row.
            Me.Rows.Add(rowBoAAAPHMTempTrnRow)
            Return rowBoAAAPHMTempTrnRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByValueDateExtFundCodeExtStockCode(ByVal ValueDate As Date, ByVal ExtFundCode As String, ByVal ExtStockCode As String) As BoAAAPHMTempTrnRow
            Return CType(Me.Rows.Find(New Object() {ValueDate, ExtFundCode, ExtStockCode}),BoAAAPHMTempTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the copy's columns itself, so InitVars re-reads each typed
            ' column field by name from the copy's own Columns collection. This lets the copy's
            ' typed accessors refer to the copy's columns and not to the source table's.
            Dim cln As BoAAAPHMTempTrnDataTable = CType(MyBase.Clone,BoAAAPHMTempTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base table calls this whenever it needs an empty table of the same kind, for
            ' example in Clone. Copies therefore stay BoAAAPHMTempTrnDataTable and the casts in
            ' Clone hold.
            Return New BoAAAPHMTempTrnDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnExtFundCode = MyBase.Columns("ExtFundCode")
            Me.columnExtStockCode = MyBase.Columns("ExtStockCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnExtUFV = MyBase.Columns("ExtUFV")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnExtFundCode = New DataColumn("ExtFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtFundCode)
            Me.columnExtStockCode = New DataColumn("ExtStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtStockCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnExtUFV = New DataColumn("ExtUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtUFV)
            ' The final True makes this constraint the primary key, which is what Rows.Find needs.
            ' Two rows with the same date, fund code and stock code collide even when every
            ' q-prefixed code differs.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnValueDate, Me.columnExtFundCode, Me.columnExtStockCode}, true))
            Me.columnValueDate.AllowDBNull = false
            Me.columnExtFundCode.AllowDBNull = false
            Me.columnExtFundCode.MaxLength = 50
            Me.columnExtStockCode.AllowDBNull = false
            Me.columnExtStockCode.MaxLength = 50
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnExtUFV.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAPHMTempTrnRow() As BoAAAPHMTempTrnRow
            Return CType(Me.NewRow,BoAAAPHMTempTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New BoAAAPHMTempTrnRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(BoAAAPHMTempTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so untyped RowChanged subscribers hear of the change
            ' before typed ones.
            MyBase.OnRowChanged(e)
            ' The check skips building the typed argument object when no typed handler is
            ' attached.
            If (Not (Me.BoAAAPHMTempTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMTempTrnRowChanged(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Uses the same order as OnRowChanged. The base RowChanging event fires first, then
            ' the typed event, both before the change is committed.
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAPHMTempTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMTempTrnRowChanging(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' When this runs the row is already marked deleted, so a handler that reads the row's
            ' current values may fail.
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAPHMTempTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMTempTrnRowDeleted(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires before the row is marked deleted, so handlers can still read its current
            ' values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAPHMTempTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMTempTrnRowDeleting(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAPHMTempTrnRow(ByVal row As BoAAAPHMTempTrnRow)
            ' Rows.Remove takes the row out of the collection at once, unlike Delete on the row.
            ' No Deleted row is left for a later update or AcceptChanges to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh DsProGenBo is created only to read its Namespace and serializable schema. No
            ' rows are involved.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the first wildcard appear any
            ' number of times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matched elements only where a declaration for them is
            ' known, and accepts the rest unchecked.
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one
            ' DiffGram-namespace element after the schema wildcard.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue means a document may only carry this exact namespace and type name in
            ' these attributes.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAAPHMTempTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's schema is added to xs at most once per matching copy. For example,
            ' when two typed tables of this DataSet call here with the same set, the second call
            ' finds the first call's copy and returns early.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Only schemas already filed under the same target namespace are compared. If there
            ' are none, the code goes straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' s1 holds the serialized DataSet schema once. Each candidate is then written
                    ' into s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 before each candidate keeps bytes from an earlier, longer
                        ' schema out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot be equal, so the byte loop only runs
                        ' when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream. The loop stops when s1 is
                            ' exhausted or a pair of bytes differs, and the check that follows
                            ' treats an exhausted s1 as an existing copy.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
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
            ' Reached when no schema is filed under the target namespace or none of them compared
            ' equal, so the DataSet schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexNavTwrrHstDataTable
        Inherits TypedTableBase(Of LorvoVexNavTwrrHstRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LorvoVexNavTwrrHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                ' Each Column property in this class returns its field as it stands. The fields
                ' are Nothing until InitClass or InitVars has run, and they are set on their own
                ' by neither the table-copy constructor nor property access.
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastValueDateColumn() As DataColumn
            Get
                Return Me.columnLastValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVColumn() As DataColumn
            Get
                Return Me.columnNAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostColumn() As DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccMVColumn() As DataColumn
            Get
                Return Me.columnAccMV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapitalColumn() As DataColumn
            Get
                Return Me.columnCapital
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncomeWDLColumn() As DataColumn
            Get
                Return Me.columnIncomeWDL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LVNAVColumn() As DataColumn
            Get
                Return Me.columnLVNAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LVCapitalColumn() As DataColumn
            Get
                Return Me.columnLVCapital
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TWRRColumn() As DataColumn
            Get
                Return Me.columnTWRR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetTWRRColumn() As DataColumn
            Get
                Return Me.columnNetTWRR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TWRRPriceColumn() As DataColumn
            Get
                Return Me.columnTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpensesColumn() As DataColumn
            Get
                Return Me.columnExpenses
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImpExpColumn() As DataColumn
            Get
                Return Me.columnImpExp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EAVColumn() As DataColumn
            Get
                Return Me.columnEAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EVGColumn() As DataColumn
            Get
                Return Me.columnEVG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EAVLstColumn() As DataColumn
            Get
                Return Me.columnEAVLst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EAVTWRRPriceColumn() As DataColumn
            Get
                Return Me.columnEAVTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BAVColumn() As DataColumn
            Get
                Return Me.columnBAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BVGColumn() As DataColumn
            Get
                Return Me.columnBVG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BAVLstColumn() As DataColumn
            Get
                Return Me.columnBAVLst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BAVTWRRPriceColumn() As DataColumn
            Get
                Return Me.columnBAVTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CAVColumn() As DataColumn
            Get
                Return Me.columnCAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CVGColumn() As DataColumn
            Get
                Return Me.columnCVG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CAVLstColumn() As DataColumn
            Get
                Return Me.columnCAVLst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CAVTWRRPriceColumn() As DataColumn
            Get
                Return Me.columnCAVTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DAVColumn() As DataColumn
            Get
                Return Me.columnDAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DVGColumn() As DataColumn
            Get
                Return Me.columnDVG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DAVLstColumn() As DataColumn
            Get
                Return Me.columnDAVLst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DAVTWRRPriceColumn() As DataColumn
            Get
                Return Me.columnDAVTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetTWRRPriceColumn() As DataColumn
            Get
                Return Me.columnNetTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
