' Nested typed DataTable classes of the DsProGenBo DataSet: one holds rows of eleven non-null
' columns (IDs, three dates, a Decimal amount and several codes) and the other is an end-of-day
' exchange check table. Columns are created in InitClass. InitVars re-binds the cached column
' fields by name after cloning or deserialization, and the column accessors return those fields.
' Typed add methods build rows through NewRow, which routes to NewRowFromBuilder so every row is
' the typed class. Base row events are re-raised as typed events, and GetTypedTableSchema supplies
' the XML schema used when the table is serialized.
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexPositionSettMasterDetailSelectDataTable
        Inherits TypedTableBase(Of pLorvoVexPositionSettMasterDetailSelectRow)
        
        ''' <summary>
        ''' Deserialization constructor: the base restores columns and rows from the serialized
        ''' state, so only InitVars runs to point the cached column fields at the restored columns;
        ''' calling InitClass here would try to add columns that already exist.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns the field cached by InitClass or InitVars and gives Nothing
        ''' until one of them has run; callers use these objects for typed lookups such as
        ''' row(table.qSettleIDColumn).
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSettleIDColumn() As DataColumn
            Get
                Return Me.columnqSettleID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        ''' <summary>
        ''' The amount column is typed Decimal, so values keep their exact decimal digits instead of
        ''' being stored as binary floating point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleAmtColumn() As DataColumn
            Get
                Return Me.columnSettleAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleBankAccColumn() As DataColumn
            Get
                Return Me.columnSettleBankAcc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        ''' <summary>
        ''' Reads Rows.Count, which also counts rows marked Deleted until their changes are
        ''' accepted; Browsable(false) keeps it out of property grids.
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
        ''' Casts the row at the given position; an index outside 0 to Count - 1 throws from Rows,
        ''' and the cast holds because NewRowFromBuilder makes this table's rows the typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionSettMasterDetailSelectRow
            Get
                Return CType(Me.Rows(index),pLorvoVexPositionSettMasterDetailSelectRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed versions of the base row events, raised from the OnRow overrides below with the
        ''' row already cast to pLorvoVexPositionSettMasterDetailSelectRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionSettMasterDetailSelectRowChanging As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionSettMasterDetailSelectRowChanged As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionSettMasterDetailSelectRowDeleting As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionSettMasterDetailSelectRowDeleted As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow and be detached; Rows.Add throws if the row
        ''' already belongs to a table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionSettMasterDetailSelectRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Arguments map to columns by position through ItemArray, so their order must match the
        ''' Columns.Add order in InitClass: SettleAmt, the fourth argument, lands in column index 3.
        ''' Because every column disallows DBNull and the string columns have MaxLength limits, a
        ''' string over its limit, such as a three-character qTrnCode against the limit of 2, is
        ''' rejected with an exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionSettMasterDetailSelectRow(ByVal qSettleID As String, ByVal qEventTrxID As String,  _
                    ByVal SettleDate As Date, ByVal SettleAmt As Decimal, ByVal qFundCode As String, ByVal SettleBankAcc As String,  _
                    ByVal qCPCode As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal qTrnCode As String,  _
                    ByVal AccDate As Date) As pLorvoVexPositionSettMasterDetailSelectRow
            Dim rowpLorvoVexPositionSettMasterDetailSelectRow As pLorvoVexPositionSettMasterDetailSelectRow = CType(Me.NewRow,pLorvoVexPositionSettMasterDetailSelectRow)
            Dim columnValuesArray() As Object = New Object() {qSettleID, qEventTrxID, SettleDate, SettleAmt, qFundCode, SettleBankAcc, qCPCode, KeyInBy, KeyInDate, qTrnCode, AccDate}
            rowpLorvoVexPositionSettMasterDetailSelectRow.ItemArray = columnValuesArray
            ' Adding the row enforces AllowDBNull and raises the Changing and Changed events with
            ' DataRowAction.Add, which the overrides below pass on as typed events.
            Me.Rows.Add(rowpLorvoVexPositionSettMasterDetailSelectRow)
            Return rowpLorvoVexPositionSettMasterDetailSelectRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance from CreateInstance. InitVars then
        ''' re-reads the column fields by name on that copy, so the copy's accessors return its own
        ''' DataColumn objects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As pLorvoVexPositionSettMasterDetailSelectDataTable = CType(MyBase.Clone,pLorvoVexPositionSettMasterDetailSelectDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base cloning and copying call this factory, so copies are created as this typed class;
        ''' the CType in Clone depends on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New pLorvoVexPositionSettMasterDetailSelectDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name; the name indexer returns Nothing for an absent name, and
        ''' the matching accessor then also returns Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqSettleID = MyBase.Columns("qSettleID")
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnSettleAmt = MyBase.Columns("SettleAmt")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnSettleBankAcc = MyBase.Columns("SettleBankAcc")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnAccDate = MyBase.Columns("AccDate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of Columns.Add here fixes each column's position.
            ' AddpLorvoVexPositionSettMasterDetailSelectRow and ItemArray depend on that position.
            Me.columnqSettleID = New DataColumn("qSettleID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSettleID)
            Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnSettleAmt = New DataColumn("SettleAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleAmt)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnSettleBankAcc = New DataColumn("SettleBankAcc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleBankAcc)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            ' All eleven columns reject DBNull. MaxLength is set only on the seven string columns,
            ' with limits of 19, 19, 15, 20, 20, 20 and 2 characters in column order; the Date and
            ' Decimal columns have no length limit.
            Me.columnqSettleID.AllowDBNull = false
            Me.columnqSettleID.MaxLength = 19
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnSettleDate.AllowDBNull = false
            Me.columnSettleAmt.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnSettleBankAcc.AllowDBNull = false
            Me.columnSettleBankAcc.MaxLength = 20
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnAccDate.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexPositionSettMasterDetailSelectRow() As pLorvoVexPositionSettMasterDetailSelectRow
            ' The returned row is detached. It joins the table only when it is passed to
            ' AddpLorvoVexPositionSettMasterDetailSelectRow or Rows.Add.
            Return CType(Me.NewRow,pLorvoVexPositionSettMasterDetailSelectRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this override, so every row created by the table is the typed row class;
        ''' the casts in Item, in the add method and in
        ''' NewpLorvoVexPositionSettMasterDetailSelectRow rely on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pLorvoVexPositionSettMasterDetailSelectRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it wherever it needs the
        ''' table's row type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pLorvoVexPositionSettMasterDetailSelectRow)
        End Function
        
        ''' <summary>
        ''' The base runs first, so handlers on the untyped RowChanged event see the change before
        ''' typed handlers do. The Is Nothing test on the event's backing field skips building the
        ''' typed event args when nothing is subscribed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowChanged(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed; an exception thrown by a handler leaves the call
        ''' that made the change and stops that change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowChanging(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs the row is in the Deleted state, so handlers must read its values
        ''' through DataRowVersion.Original; reading current values throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowDeleted(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row still holds its current values, before it is marked Deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowDeleting(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that deletion at once, so no Deleted row is left
        ''' behind for a later update to send to a database; to have the deletion recorded, call
        ''' Delete on the row instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionSettMasterDetailSelectRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider called by XML serialization. It builds a complex type whose sequence
        ''' allows any number of elements from the XML Schema namespace and then one diffgram
        ''' element, with fixed attributes naming the DataSet namespace and this table type. It also
        ''' makes sure the DataSet's own schema is in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProGenBo is created only to read its Namespace and its serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs, so the first
            ' wildcard allows zero or more elements.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs of 1 with the default MaxOccurs makes the diffgram wildcard required
            ' exactly once.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexPositionSettMasterDetailSelectDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Stored schemas are compared only when xs already holds this target namespace;
            ' otherwise control goes straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each stored schema with the same
                    ' namespace is then written into s2, which SetLength(0) empties first.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Length is compared first as a cheap filter: for example, a 1200-byte s1
                        ' against a 1180-byte s2 skips the byte loop and goes on to the next
                        ' stored schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each step reads one byte from both streams; the loop stops when s1
                            ' is exhausted or the two bytes differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 ends the search and returns the type without
                            ' adding dsSchema to the set again.
                            If (s1.Position = s1.Length) Then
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
            ' Reached when the namespace was absent or no stored schema ended the search, so the
            ' DataSet schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_EodExchangeCheckDataTable
        Inherits TypedTableBase(Of sp_EodExchangeCheckRow)
        
        ''' <summary>
        ''' Cached column references, assigned when the columns are built and again by InitVars.
        ''' </summary>
        Private columnFundCurrency As DataColumn
        
        Private columnStockCurrency As DataColumn
        
        Private columnPassFlag As DataColumn
        
        Private columnMessage As DataColumn
        
        Private columnFXSource As DataColumn
        
        ''' <summary>
        ''' InitClass runs between BeginInit and EndInit, so the table finishes initializing in
        ''' EndInit only after all columns have been added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_EodExchangeCheck"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table; it copies neither columns nor rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
        ''' DataSet's values, and table.DataSet must not be Nothing because each comparison reads
        ''' it. Locales are compared by their string form, so two equal culture names count as the
        ''' same.
        ''' </summary>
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
        
        ''' <summary>
        ''' Follows the same deserialization path as the first table: the base restores the state
        ''' and InitVars re-binds the column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached field, which stays Nothing until the column has been created or
        ''' re-bound.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCurrencyColumn() As DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' Row events declared with the typed sp_EodExchangeCheckRowChangeEventHandler delegate, so
        ''' subscribers receive the typed row instead of a plain DataRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodExchangeCheckRowChanging As sp_EodExchangeCheckRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodExchangeCheckRowChanged As sp_EodExchangeCheckRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodExchangeCheckRowDeleting As sp_EodExchangeCheckRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodExchangeCheckRowDeleted As sp_EodExchangeCheckRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
